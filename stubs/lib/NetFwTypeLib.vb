' Stand-in for the Windows Firewall COM type library (NetFwTypeLib), which exists only on Windows:
' the interfaces Network.WindowsFirewallEnabled names, and no class behind them, so looking up the
' firewall manager finds nothing here, as the code already expects.
Namespace NetFwTypeLib

    Public Interface INetFwMgr
        ReadOnly Property LocalPolicy As INetFwPolicy
    End Interface

    Public Interface INetFwPolicy
        ReadOnly Property CurrentProfile As INetFwProfile
    End Interface

    Public Interface INetFwProfile
        Property FirewallEnabled As Boolean
    End Interface

End Namespace

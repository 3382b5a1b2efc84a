/* Stand-in for SendARP of Windows' iphlpapi.dll (Network.GetMAC), mapped for Mono by a dllmap in
 * TUtil's App.config. It answers from the machine's ARP table (/proc/net/arp) and, for an address
 * of the machine's own, from that interface's hardware address, with Windows' return codes. */
#include <arpa/inet.h>
#include <ifaddrs.h>
#include <linux/if_packet.h>
#include <net/if.h>
#include <netinet/in.h>
#include <stdio.h>
#include <string.h>

#define NO_ERROR 0
#define ERROR_BAD_NET_NAME 67
#define ERROR_INVALID_PARAMETER 87
#define ERROR_BUFFER_OVERFLOW 111

static int own_interface(unsigned int dest, unsigned char mac[6])
{
    struct ifaddrs *list, *a, *b;
    int found = 0;
    if (getifaddrs(&list) != 0)
        return 0;
    for (a = list; a && !found; a = a->ifa_next)
        if (a->ifa_addr && a->ifa_addr->sa_family == AF_INET &&
            ((struct sockaddr_in *)a->ifa_addr)->sin_addr.s_addr == dest)
            for (b = list; b; b = b->ifa_next)
                if (b->ifa_addr && b->ifa_addr->sa_family == AF_PACKET && strcmp(a->ifa_name, b->ifa_name) == 0) {
                    memcpy(mac, ((struct sockaddr_ll *)b->ifa_addr)->sll_addr, 6);
                    found = 1;
                    break;
                }
    freeifaddrs(list);
    return found;
}

static int arp_table(unsigned int dest, unsigned char mac[6])
{
    char line[256], ip[64], hw[64];
    unsigned int type, flags, m[6];
    int found = 0;
    FILE *f = fopen("/proc/net/arp", "r");
    if (!f)
        return 0;
    while (!found && fgets(line, sizeof line, f))
        if (sscanf(line, "%63s 0x%x 0x%x %63s", ip, &type, &flags, hw) == 4 && (flags & 2) &&
            inet_addr(ip) == dest && sscanf(hw, "%x:%x:%x:%x:%x:%x", &m[0], &m[1], &m[2], &m[3], &m[4], &m[5]) == 6) {
            for (int i = 0; i < 6; i++)
                mac[i] = (unsigned char)m[i];
            found = 1;
        }
    fclose(f);
    return found;
}

int SendARP(unsigned int DestIP, unsigned int SrcIP, unsigned char *pMacAddr, unsigned int *PhyAddrLen)
{
    unsigned char mac[6];
    (void)SrcIP;
    if (!pMacAddr || !PhyAddrLen)
        return ERROR_INVALID_PARAMETER;
    if (!arp_table(DestIP, mac) && !own_interface(DestIP, mac))
        return ERROR_BAD_NET_NAME;
    if (*PhyAddrLen < 6)
        return ERROR_BUFFER_OVERFLOW;
    memcpy(pMacAddr, mac, 6);
    *PhyAddrLen = 6;
    return NO_ERROR;
}

/*
 * Stand-in for mpr.dll (Windows Multiple Provider Router) on Linux/Mono.
 * Only WNetGetConnectionA, which the parts' TPGetDataPath calls (Declare ... Lib "mpr.dll"
 * Alias "WNetGetConnectionA") to turn a mapped drive letter into its UNC name.
 * There are no mapped network drives here, so every local name is answered the way Windows
 * answers a drive that is not a network connection: ERROR_NOT_CONNECTED, buffer untouched,
 * and the callers keep the local path.
 */

#define NO_ERROR            0
#define ERROR_BAD_DEVICE    1200
#define ERROR_NOT_CONNECTED 2250

unsigned int WNetGetConnectionA(const char *lpLocalName, char *lpRemoteName, unsigned int *lpnLength)
{
    (void)lpRemoteName;
    (void)lpnLength;
    if (lpLocalName == 0 || lpLocalName[0] == '\0')
        return ERROR_BAD_DEVICE;
    return ERROR_NOT_CONNECTED;
}

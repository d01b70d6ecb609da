/* STAND-IN for Rockey4ND.dll, the driver of the USB licence key (a Windows DLL for a device that
 * is not here). Its one function, Rockey, answers every call with ERR_NO_ROCKEY (3): no key is
 * present, so the licence check stays in force. It touches none of its arguments. */

#define ERR_NO_ROCKEY 3

short Rockey(short function, unsigned short *handle, unsigned int *lp1, unsigned int *lp2,
             unsigned short *p1, unsigned short *p2, unsigned short *p3, unsigned short *p4,
             unsigned char *buffer)
{
    (void)function; (void)handle; (void)lp1; (void)lp2;
    (void)p1; (void)p2; (void)p3; (void)p4; (void)buffer;
    return ERR_NO_ROCKEY;
}

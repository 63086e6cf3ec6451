/* Stand-in for Data\dll\decrypt.dll, the Windows DLL that holds the game's save-file cipher and
 * can't be had here. This is NOT the game's algorithm: it is a small reversible byte cipher of this
 * project's own, so that Open BAL File and Save BAL File run end to end. _decrypt undoes _encrypt;
 * both work in place on a buffer of the given length, as Form1's DllImport declarations expect. */

static unsigned char key(int i) { return (unsigned char)(0x5A + i * 31); }

void _encrypt(unsigned char *buf, int length)
{
    for (int i = 0; i < length; i++)
        buf[i] = (unsigned char)(buf[i] + key(i));
}

void _decrypt(unsigned char *buf, int length)
{
    for (int i = 0; i < length; i++)
        buf[i] = (unsigned char)(buf[i] - key(i));
}

/* Stand-in for the hardware key behind c50032.DLL, a device: C500 prints the characters of each
   call (control characters as <code>) and keeps the two characters of the last Chr(2) write; a
   read, Chr(1) + "xx" + Chr(24), gets them back over the "xx" in the caller's buffer. It checks
   nothing and refuses nothing. */
#include <stdio.h>
#include <string.h>

static char kept[2];
static int written;

short C500(char *entra)
{
    printf("C500 ");
    for (const char *c = entra; *c; c++) {
        if ((unsigned char)*c < 32)
            printf("<%d>", *c);
        else
            putchar(*c);
    }
    putchar('\n');
    fflush(stdout);
    if (strlen(entra) >= 3 && entra[0] == 2) {
        memcpy(kept, entra + 1, 2);
        written = 1;
    } else if (strlen(entra) >= 3 && entra[0] == 1 && written) {
        memcpy(entra + 1, kept, 2);
    }
    return 0;
}

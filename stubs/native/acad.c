/* Stand-in for acedInvoke, which the plug-ins import from AutoCAD's acad.exe: it names the LISP
   function that it was asked to run and answers RTNORM. The LISP routines are AutoCAD's side and
   are not written. The buffer is the chain that ResultBuffer.UnmanagedObject lays out. */
#include <stdio.h>

struct resbuf {
    struct resbuf *rbnext;
    short restype;
    const char *rstring;
};

int acedInvoke(const struct resbuf *args, struct resbuf **result)
{
    printf("acedInvoke %s\n", args ? args->rstring : "");
    fflush(stdout);
    if (result)
        *result = NULL;
    return 5100; /* RTNORM */
}

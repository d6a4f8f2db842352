/* Stand-in for ShellExecuteA of shell32.dll, the Windows DLL that GeoKoord's Declare calls and
   that is not to be had here. It opens nothing: it prints the operation, the target it was
   asked to open, its parameters and folder in quotes and the show command on standard output
   and reports success. */
#include <stdio.h>

int ShellExecuteA(int hwnd, const char *operation, const char *file, const char *parameters,
                  const char *directory, int showCmd)
{
    printf("ShellExecute %s %s \"%s\" \"%s\" %d\n", operation, file, parameters, directory,
           showCmd);
    fflush(stdout);
    /* Windows reports success with a value above 32. */
    return 42;
}

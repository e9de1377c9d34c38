/* Stand-in for ShellExecuteA of the Windows library shell32, which Mono can't load here.
   The Windows shell opens the file or URL in its default program; these machines have no browser,
   so this writes one line with the operation and the file or URL to standard output, and returns
   a value above 32, success by the Win32 contract. */
#include <stdio.h>

int ShellExecuteA(int hwnd, const char *operation, const char *file, const char *parameters,
                  const char *directory, int show)
{
    printf("ShellExecute %s %s\n", operation ? operation : "open", file ? file : "");
    fflush(stdout);
    return 42;
}

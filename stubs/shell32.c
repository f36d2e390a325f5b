/* Stand-in for the Windows shell's SHGetFileInfo (shell32.dll), which GetFileIcon declares.
   It finds no icon: it returns 0 and leaves hIcon zero, so GetFileIcon takes its own fallback
   icon. The build compiles it into the program's output folder as libshell32.so. */
#include <stdint.h>

intptr_t SHGetFileInfo(const void *path, int attributes, void *info, int size, int flags)
{
    (void)path; (void)attributes; (void)info; (void)size; (void)flags;
    return 0;
}

/* kernel32.c: a stand-in for the one Windows kernel32 call the program makes,
 * GetVolumeInformation (the licence check in MDIParent1_Load, src/MDIParent1.LoadAndPrint.vb),
 * for Linux, where the program runs under Mono and no kernel32.dll exists.
 *
 * Built by src/WindowsApplication1.vbproj (not on Windows) into libkernel32.so beside
 * WindowsApplication1.exe; the dllmap in WindowsApplication1.exe.config (stubs/kernel32.config)
 * sends Lib "kernel32.dll" there.  The program declares the call `Declare Auto`: Mono on
 * Linux passes its strings as 8-bit (UTF-8) char* and looks the name up as written, then
 * with the "A" suffix, so the one entry point is GetVolumeInformationA, the name of the
 * real call's 8-bit form.
 *
 * For a drive root ("c:\", "C:\", any letter) it answers as the real call does for a
 * drive that exists, with the machine's root file system standing for the drive: the
 * serial number is that file system's id (statvfs("/").f_fsid, folded to 32 bits), the
 * maximum file name length its f_namemax, the flags 0 and the two names empty.  For any
 * other path it returns 0, as the real call does for a path that is not the root of a
 * drive that exists. */

#include <ctype.h>
#include <stdint.h>
#include <sys/statvfs.h>

int GetVolumeInformationA(const char *lpRootPathName,
                          char *lpVolumeNameBuffer, uint32_t nVolumeNameSize,
                          uint32_t *lpVolumeSerialNumber,
                          uint32_t *lpMaximumComponentLength,
                          uint32_t *lpFileSystemFlags,
                          char *lpFileSystemNameBuffer, uint32_t nFileSystemNameSize)
{
    struct statvfs fs;
    const char *p = lpRootPathName;

    if (p == 0 || !isalpha((unsigned char)p[0]) || p[1] != ':' || p[2] != '\\' || p[3] != '\0')
        return 0;
    if (statvfs("/", &fs) != 0)
        return 0;

    if (lpVolumeNameBuffer && nVolumeNameSize > 0)
        lpVolumeNameBuffer[0] = '\0';
    if (lpVolumeSerialNumber)
        *lpVolumeSerialNumber = (uint32_t)(fs.f_fsid ^ ((uint64_t)fs.f_fsid >> 32));
    if (lpMaximumComponentLength)
        *lpMaximumComponentLength = (uint32_t)fs.f_namemax;
    if (lpFileSystemFlags)
        *lpFileSystemFlags = 0;
    if (lpFileSystemNameBuffer && nFileSystemNameSize > 0)
        lpFileSystemNameBuffer[0] = '\0';
    return 1;
}

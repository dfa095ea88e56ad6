/* Stand-in for jydisk, the Windows DLL that Form1 calls; built as libjydisk.so for Mono.
   The disks are not rebuilt: the folder named by JYDISK_DISKS holds one text file per drive
   letter (lower case), and its first line is the serial number that the disk reports.
   Registration is the library's licence check: this stand-in makes no key and always refuses. */
#include <ctype.h>
#include <stdio.h>
#include <stdlib.h>
#include <string.h>

void GetDiskSerialNumber1(unsigned char drive, unsigned char *pout, int *poutsize)
{
    const char *dir = getenv("JYDISK_DISKS");
    char path[4096], serial[201];
    FILE *f;

    *poutsize = 0;
    if (dir == NULL || !isalpha(drive))
        return;
    snprintf(path, sizeof path, "%s/%c", dir, tolower(drive));
    f = fopen(path, "r");
    if (f == NULL)
        return;
    if (fgets(serial, sizeof serial, f) != NULL) {
        serial[strcspn(serial, "\r\n")] = '\0';
        *poutsize = (int)strlen(serial);
        memcpy(pout, serial, *poutsize);
    }
    fclose(f);
}

void DoReg(const unsigned char *userid, int useridsize, const unsigned char *regid, int regidsize)
{
    (void)regid;
    fprintf(stderr, "jydisk: registration refused for user id '%.*s' (registration id of %d bytes)\n",
            useridsize, (const char *)userid, regidsize);
}

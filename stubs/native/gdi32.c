/*
 * Stand-in for Windows' gdi32, for GarnoMex under Mono: AddFontResourceA adds a font file to
 * this process's fonts through fontconfig.
 */
#include <stddef.h>
#include <fontconfig/fontconfig.h>

static int application_fonts(void)
{
    FcFontSet *fonts = FcConfigGetFonts(NULL, FcSetApplication);
    return fonts ? fonts->nfont : 0;
}

/* Returns the number of fonts added, 0 when the file is no font. */
int AddFontResourceA(const char *fileName)
{
    int before;
    if (!fileName || !FcInit())
        return 0;
    before = application_fonts();
    if (!FcConfigAppFontAddFile(NULL, (const FcChar8 *)fileName))
        return 0;
    return application_fonts() - before;
}

/*
 * Stand-in for a host part that fails here, not part of CCstep: a fix for libgdiplus 6.1 with
 * pango 1.50 (Debian 12), loaded into Mono with LD_PRELOAD by the README's commands.
 *
 * libgdiplus gives a PrivateFontCollection's pango font map its fontconfig config when the
 * collection is created, adds the font to that config later, and never tells pango that the
 * config changed, so pango finds no family and every form that loads the font `ar` dies in Load.
 * These two wrappers call the real functions and then tell pango about the change.
 *
 * Build: gcc -shared -fPIC -o stubs/libpango-font-refresh.so stubs/pango-font-refresh.c -ldl
 */
#define _GNU_SOURCE
#include <dlfcn.h>

static void *remembered_map;
static void *remembered_config;

void pango_fc_font_map_set_config(void *fontmap, void *config)
{
    void (*real)(void *, void *) = (void (*)(void *, void *))dlsym(RTLD_NEXT, "pango_fc_font_map_set_config");

    real(fontmap, config);
    remembered_map = fontmap;
    remembered_config = config;
}

int FcConfigAppFontAddFile(void *config, const unsigned char *file)
{
    int (*real)(void *, const unsigned char *) = (int (*)(void *, const unsigned char *))dlsym(RTLD_NEXT, "FcConfigAppFontAddFile");
    int added = real(config, file);

    if (added && remembered_map && config == remembered_config) {
        void (*changed)(void *) = (void (*)(void *))dlsym(RTLD_DEFAULT, "pango_fc_font_map_config_changed");

        if (changed)
            changed(remembered_map);
    }
    return added;
}

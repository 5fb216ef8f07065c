/*
 * A mend for Debian's libgdiplus 6.1 with pango 1.50, loaded with LD_PRELOAD; no part of the
 * program. libgdiplus hands a private font collection's FcConfig to a pango font map while the
 * config is still empty, and pango never sees the fonts added to it later. This library
 * remembers which font map uses which config and tells pango that the config changed after each
 * font file added to it. Pango's and glib's functions are looked up at run time, so it links
 * only libc; in a process that uses neither wrapped function it does nothing.
 */
#define _GNU_SOURCE
#include <dlfcn.h>
#include <pthread.h>
#include <stdlib.h>

typedef struct {
    void *map;
    void *config;
} MapConfig;

static MapConfig *maps;
static int mapCount, mapCapacity;
static pthread_mutex_t mapsLock = PTHREAD_MUTEX_INITIALIZER;

/* glib's weak notify: the font map is being freed, so it is forgotten. */
static void forget_map(void *data, void *map)
{
    (void)data;
    pthread_mutex_lock(&mapsLock);
    for (int i = 0; i < mapCount; i++) {
        if (maps[i].map == map) {
            maps[i] = maps[--mapCount];
            break;
        }
    }
    pthread_mutex_unlock(&mapsLock);
}

void pango_fc_font_map_set_config(void *map, void *config)
{
    static void (*real)(void *, void *);
    void (*weakRef)(void *, void (*)(void *, void *), void *) = dlsym(RTLD_DEFAULT, "g_object_weak_ref");
    int known = 0;

    if (!real)
        real = (void (*)(void *, void *))dlsym(RTLD_NEXT, "pango_fc_font_map_set_config");
    real(map, config);

    pthread_mutex_lock(&mapsLock);
    for (int i = 0; i < mapCount; i++) {
        if (maps[i].map == map) {
            maps[i].config = config;
            known = 1;
        }
    }
    if (!known) {
        if (mapCount == mapCapacity) {
            int capacity = mapCapacity ? mapCapacity * 2 : 8;
            MapConfig *grown = realloc(maps, capacity * sizeof(MapConfig));
            if (grown) {
                maps = grown;
                mapCapacity = capacity;
            }
        }
        if (mapCount < mapCapacity) {
            maps[mapCount].map = map;
            maps[mapCount].config = config;
            mapCount++;
            if (weakRef)
                weakRef(map, forget_map, NULL);
        }
    }
    pthread_mutex_unlock(&mapsLock);
}

int FcConfigAppFontAddFile(void *config, const unsigned char *file)
{
    static int (*real)(void *, const unsigned char *);
    void (*configChanged)(void *) = dlsym(RTLD_DEFAULT, "pango_fc_font_map_config_changed");
    void **changed = NULL;
    int changedCount = 0;

    if (!real)
        real = (int (*)(void *, const unsigned char *))dlsym(RTLD_NEXT, "FcConfigAppFontAddFile");
    int added = real(config, file);
    if (!added || !configChanged)
        return added;

    /* The maps are told outside the lock, as pango may set a config again meanwhile. */
    pthread_mutex_lock(&mapsLock);
    changed = malloc((mapCount ? mapCount : 1) * sizeof(void *));
    for (int i = 0; changed && i < mapCount; i++) {
        if (maps[i].config == config)
            changed[changedCount++] = maps[i].map;
    }
    pthread_mutex_unlock(&mapsLock);
    for (int i = 0; i < changedCount; i++)
        configChanged(changed[i]);
    free(changed);
    return added;
}

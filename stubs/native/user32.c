/*
 * Stand-in for user32.dll on Linux/Mono: only the functions the parts declare and call.
 *   RegisterWindowMessage / RegisterWindowMessageW / RegisterWindowMessageA
 *       (001 WizOne..WizFour, 007 frmMain, DiaVetroDataImport, DiaVetroTransferChanges:
 *        RegisterWindowMessage("QueryCancelAutoPlay")).
 *       Like Windows it hands out numbers from the registered-message range 0xC000..0xFFFF,
 *       the same number for the same string (letters compared without regard to case) within
 *       the process, 0 for an empty string.
 *   GetForegroundWindow (007 FrmMain: compared with Me.Handle before the USB scan).
 *       Mono's Windows Forms draws through X11 and gives a form the handle of its X client window,
 *       the child of the form's top-level X window. This returns that handle for the top-level
 *       window that is active: the window manager's _NET_ACTIVE_WINDOW, else the one holding the
 *       X input focus, or with focus PointerRoot (no window manager, as under Xvfb) the top-level
 *       window under the pointer; 0 when there is none. libX11 is loaded at run time, so nothing extra is linked.
 */
#include <dlfcn.h>
#include <stdlib.h>
#include <string.h>
#include <pthread.h>

/* ---- RegisterWindowMessage ---- */

#define FIRST_MESSAGE 0xC000u
#define LAST_MESSAGE  0xFFFFu

static pthread_mutex_t table_lock = PTHREAD_MUTEX_INITIALIZER;
static unsigned short **table_names;   /* upper-cased, 0-terminated; number = FIRST_MESSAGE + index */
static unsigned int table_count;

static int same_name(const unsigned short *a, const unsigned short *b)
{
    while (*a != 0 && *a == *b) {
        a++;
        b++;
    }
    return *a == *b;
}

/* Takes ownership of name (upper-cased). */
static unsigned int register_name(unsigned short *name)
{
    unsigned int i, msg = 0;
    pthread_mutex_lock(&table_lock);
    for (i = 0; i < table_count; i++)
        if (same_name(table_names[i], name)) {
            msg = FIRST_MESSAGE + i;
            break;
        }
    if (msg == 0 && FIRST_MESSAGE + table_count <= LAST_MESSAGE) {
        unsigned short **grown = realloc(table_names, (table_count + 1) * sizeof(*grown));
        if (grown != 0) {
            table_names = grown;
            table_names[table_count] = name;
            name = 0;
            msg = FIRST_MESSAGE + table_count++;
        }
    }
    pthread_mutex_unlock(&table_lock);
    free(name);
    return msg;
}

static unsigned short upper_unit(unsigned short c)
{
    return (c >= 'a' && c <= 'z') ? (unsigned short)(c - 'a' + 'A') : c;
}

/* Windows' wide strings are UTF-16, which Mono passes for CharSet.Unicode. */
unsigned int RegisterWindowMessageW(const unsigned short *lpString)
{
    size_t i, n = 0;
    unsigned short *name;
    if (lpString == 0 || lpString[0] == 0)
        return 0;
    while (lpString[n] != 0)
        n++;
    name = malloc((n + 1) * sizeof(*name));
    if (name == 0)
        return 0;
    for (i = 0; i <= n; i++)
        name[i] = upper_unit(lpString[i]);
    return register_name(name);
}

unsigned int RegisterWindowMessageA(const char *lpString)
{
    size_t i, n;
    unsigned short *name;
    if (lpString == 0 || lpString[0] == '\0')
        return 0;
    n = strlen(lpString);
    name = malloc((n + 1) * sizeof(*name));
    if (name == 0)
        return 0;
    for (i = 0; i <= n; i++)
        name[i] = upper_unit((unsigned char)lpString[i]);
    return register_name(name);
}

/* The callers declare it CharSet.Unicode with the plain name (EntryPoint "RegisterWindowMessage"). */
unsigned int RegisterWindowMessage(const unsigned short *lpString)
{
    return RegisterWindowMessageW(lpString);
}

/* ---- GetForegroundWindow ---- */

typedef unsigned long XWindow;
typedef unsigned long XAtom;
typedef void XDisplay;

static pthread_mutex_t x_lock = PTHREAD_MUTEX_INITIALIZER;
static int x_tried;
static XDisplay *x_display;
static XDisplay *(*pXOpenDisplay)(const char *);
static XWindow (*pXDefaultRootWindow)(XDisplay *);
static int (*pXGetInputFocus)(XDisplay *, XWindow *, int *);
static int (*pXQueryTree)(XDisplay *, XWindow, XWindow *, XWindow *, XWindow **, unsigned int *);
static XAtom (*pXInternAtom)(XDisplay *, const char *, int);
static int (*pXGetWindowProperty)(XDisplay *, XWindow, XAtom, long, long, int, XAtom, XAtom *, int *,
                                  unsigned long *, unsigned long *, unsigned char **);
static int (*pXFree)(void *);
static int (*pXQueryPointer)(XDisplay *, XWindow, XWindow *, XWindow *, int *, int *, int *, int *, unsigned int *);

static int x_open(void)
{
    void *lib;
    if (x_tried)
        return x_display != 0;
    x_tried = 1;
    lib = dlopen("libX11.so.6", RTLD_NOW);
    if (lib == 0)
        return 0;
    pXOpenDisplay = (XDisplay * (*)(const char *)) dlsym(lib, "XOpenDisplay");
    pXDefaultRootWindow = (XWindow(*)(XDisplay *)) dlsym(lib, "XDefaultRootWindow");
    pXGetInputFocus = (int (*)(XDisplay *, XWindow *, int *)) dlsym(lib, "XGetInputFocus");
    pXQueryTree = (int (*)(XDisplay *, XWindow, XWindow *, XWindow *, XWindow **, unsigned int *)) dlsym(lib, "XQueryTree");
    pXInternAtom = (XAtom(*)(XDisplay *, const char *, int)) dlsym(lib, "XInternAtom");
    pXGetWindowProperty = (int (*)(XDisplay *, XWindow, XAtom, long, long, int, XAtom, XAtom *, int *,
                                   unsigned long *, unsigned long *, unsigned char **)) dlsym(lib, "XGetWindowProperty");
    pXFree = (int (*)(void *)) dlsym(lib, "XFree");
    pXQueryPointer = (int (*)(XDisplay *, XWindow, XWindow *, XWindow *, int *, int *, int *, int *, unsigned int *))
        dlsym(lib, "XQueryPointer");
    if (!pXQueryPointer || !pXOpenDisplay || !pXDefaultRootWindow || !pXGetInputFocus || !pXQueryTree || !pXInternAtom ||
        !pXGetWindowProperty || !pXFree)
        return 0;
    x_display = pXOpenDisplay(0);
    return x_display != 0;
}

/* First child of w (Mono's client window inside its top-level window), 0 if none. */
static XWindow first_child(XWindow w)
{
    XWindow root, parent, *children = 0, child = 0;
    unsigned int n = 0;
    if (pXQueryTree(x_display, w, &root, &parent, &children, &n) && n > 0)
        child = children[0];
    if (children)
        pXFree(children);
    return child;
}

void *GetForegroundWindow(void)
{
    XWindow root, top = 0;
    pthread_mutex_lock(&x_lock);
    if (x_open()) {
        XAtom type = 0;
        int format = 0, revert = 0;
        unsigned long count = 0, after = 0;
        unsigned char *data = 0;
        root = pXDefaultRootWindow(x_display);
        if (pXGetWindowProperty(x_display, root, pXInternAtom(x_display, "_NET_ACTIVE_WINDOW", 0), 0, 1, 0,
                                33 /* XA_WINDOW */, &type, &format, &count, &after, &data) == 0 &&
            data != 0 && count == 1 && format == 32)
            top = *(unsigned long *)data;
        if (data)
            pXFree(data);
        if (top == 0) {
            XWindow focus = 0, r, parent, *children = 0;
            unsigned int n;
            pXGetInputFocus(x_display, &focus, &revert);
            if (focus == 1) {
                /* PointerRoot (no window manager): keys go to the top-level window under the pointer. */
                int rx, ry, wx, wy;
                unsigned int mask;
                XWindow child = 0;
                if (pXQueryPointer(x_display, root, &r, &child, &rx, &ry, &wx, &wy, &mask))
                    top = child;
                focus = 0;
            }
            /* None (0): no window has the focus. Otherwise climb to the child of the root. */
            while (focus > 1 && focus != root) {
                children = 0;
                if (!pXQueryTree(x_display, focus, &r, &parent, &children, &n))
                    break;
                if (children)
                    pXFree(children);
                if (parent == root) {
                    top = focus;
                    break;
                }
                focus = parent;
            }
        }
        if (top != 0)
            top = first_child(top);
    }
    pthread_mutex_unlock(&x_lock);
    return (void *)top;
}

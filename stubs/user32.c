/* Stand-in for Windows' user32.dll over X11 (stubs/, not part of the suite): FindWindow,
 * ShowWindow and SetForegroundWindow, as the programs call them on close to bring the suite's
 * launcher back. Each program's App.config maps user32.dll here. A window handle is the X window id. */
#include <X11/Xlib.h>
#include <X11/Xatom.h>
#include <X11/Xutil.h>
#include <stdint.h>
#include <string.h>

/* A window that went away or is not viewable must not end the program (Xlib's default on error). */
static int
ignore (Display *dpy, XErrorEvent *error)
{
	return 0;
}

static int
caption_is (Display *dpy, Window w, const char *caption)
{
	XTextProperty prop;
	int same = 0;
	if (XGetWMName (dpy, w, &prop) && prop.value) {
		same = strlen ((char *) prop.value) == prop.nitems && strcmp ((char *) prop.value, caption) == 0;
		XFree (prop.value);
	}
	return same;
}

/* Searches the top-level windows and, under a window manager, the windows inside their frames. */
static Window
find_in (Display *dpy, Window parent, const char *caption, int depth)
{
	Window root, up, *kids = NULL, found = 0;
	unsigned int n;
	if (!XQueryTree (dpy, parent, &root, &up, &kids, &n))
		return 0;
	for (unsigned int i = 0; i < n && !found; i++)
		if (caption_is (dpy, kids[i], caption))
			found = kids[i];
	for (unsigned int i = 0; i < n && !found && depth > 0; i++)
		found = find_in (dpy, kids[i], caption, depth - 1);
	if (kids)
		XFree (kids);
	return found;
}

intptr_t
FindWindow (const char *class_name, const char *caption)
{
	Display *dpy = XOpenDisplay (NULL);
	Window found = 0;
	if (!dpy || !caption)
		return 0;
	found = find_in (dpy, DefaultRootWindow (dpy), caption, 1);
	XCloseDisplay (dpy);
	return (intptr_t) found;
}

int
ShowWindow (intptr_t window, int command)
{
	Display *dpy = XOpenDisplay (NULL);
	if (!dpy)
		return 0;
	XErrorHandler old = XSetErrorHandler (ignore);
	XMapRaised (dpy, (Window) window);
	XSync (dpy, False);
	XSetErrorHandler (old);
	XCloseDisplay (dpy);
	return 1;
}

int
SetForegroundWindow (intptr_t window)
{
	Display *dpy = XOpenDisplay (NULL);
	if (!dpy)
		return 0;
	XErrorHandler old = XSetErrorHandler (ignore);
	XRaiseWindow (dpy, (Window) window);
	XSetInputFocus (dpy, (Window) window, RevertToParent, CurrentTime);
	XSync (dpy, False);
	XSetErrorHandler (old);
	XCloseDisplay (dpy);
	return 1;
}

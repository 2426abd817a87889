/* Stand-in for Mono's shell execute (stubs/, not part of the suite).
 * Debian's Mono 6.8 finds xdg-open and then gives up, so Process.Start(file or address) throws.
 * Loaded as a Mono profiler module (MONO_ENV_OPTIONS=--profile=shellexec), this registers its own
 * System.Diagnostics.Process::ShellExecuteEx_internal: it hands the file, with backslashes turned
 * into slashes, or the address to the desktop opener xdg-open found in PATH and waits for it.
 * When the opener is missing or fails, it fails as Mono does: Win32Exception 2. */
#include <mono/metadata/class.h>
#include <mono/metadata/loader.h>
#include <mono/metadata/object.h>
#include <mono/metadata/profiler.h>
#include <errno.h>
#include <spawn.h>
#include <sys/wait.h>

extern char **environ;

typedef struct {
	void *process_handle;
	int pid;
} ProcInfo;

static MonoBoolean
shell_execute (MonoObject *start_info, ProcInfo *proc_info)
{
	MonoProperty *prop = mono_class_get_property_from_name (mono_object_get_class (start_info), "FileName");
	MonoString *name = (MonoString *) mono_property_get_value (prop, start_info, NULL, NULL);
	char *target = mono_string_to_utf8 (name);
	char *argv[] = { "xdg-open", target, NULL };
	int status = -1, pid;
	for (char *c = target; *c; c++)
		if (*c == '\\')
			*c = '/';
	proc_info->process_handle = NULL;
	if (posix_spawnp (&pid, "xdg-open", NULL, NULL, argv, environ) == 0) {
		while (waitpid (pid, &status, 0) == -1 && errno == EINTR)
			;
	}
	mono_free (target);
	if (status != 0) {
		proc_info->pid = -2;
		return 0;
	}
	proc_info->pid = pid;
	return 1;
}

/* The runtime's table of internal calls exists only once the runtime is up. */
static void
register_call (MonoProfiler *prof)
{
	mono_add_internal_call ("System.Diagnostics.Process::ShellExecuteEx_internal", shell_execute);
}

void
mono_profiler_init_shellexec (const char *desc)
{
	mono_profiler_set_runtime_initialized_callback (mono_profiler_create (NULL), register_call);
}

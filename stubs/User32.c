/* Stand-in for user32.dll (Windows API), native side: SendMessage as ColorierLignes declares it.
   Built by Stubs.vbproj and placed beside the program as libuser32.dll.so, the name under which
   Mono looks for "user32.dll"; it hands the call to User32.SendMessage (User32.vb). */
#include <stdint.h>
#include <mono/jit/jit.h>
#include <mono/metadata/assembly.h>

static MonoMethod *methode;

intptr_t SendMessage(intptr_t hWnd, uint32_t Msg, intptr_t wParam, intptr_t lParam)
{
    void *args[] = { &hWnd, &Msg, &wParam, &lParam };
    MonoObject *exception = NULL, *resultat;
    if (!methode) {
        MonoImageOpenStatus etat;
        MonoAssemblyName *nom = mono_assembly_name_new("DordeRo.Stubs");
        MonoImage *image = mono_assembly_get_image(mono_assembly_load(nom, NULL, &etat));
        mono_assembly_name_free(nom);
        methode = mono_class_get_method_from_name(mono_class_from_name(image, "", "User32"), "SendMessage", 4);
    }
    resultat = mono_runtime_invoke(methode, NULL, args, &exception);
    return exception ? 0 : *(intptr_t *)mono_object_unbox(resultat);
}

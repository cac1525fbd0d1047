/*
 * Holds a single compile-time boolean flag, set to true.
 */
namespace __UiPath_VelriRen.Logout_Acme__ {
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    public sealed class CompilationFlags {
        
        /// <summary>
        /// Const values are inlined, so changing this needs callers recompiled.
        /// </summary>
        public const bool EnableCurrentDirectoryWrapper = true;
    }
}

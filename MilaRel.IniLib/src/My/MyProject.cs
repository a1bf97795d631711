namespace MilaRel.IniLib.My {
    
    // The My.MyProject module that Visual Basic generates for a class library, with only the Application member that Read_Write_INI reads.
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    internal static class MyProject {
        
        private static readonly MyApplication m_application = new MyApplication();
        
        internal static MyApplication Application {
            get {
                return m_application;
            }
        }
    }
}

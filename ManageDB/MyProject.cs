namespace ManageDB.My {
    
    
    // The part of the My project that the program calls: the application object that Main runs,
    // and the default instance of the main form.
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
    [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
    internal static class MyProject {
        
        private static global::ManageDB.My.MyApplication m_AppObject;
        
        private static global::ManageDB.My.MyProject.MyForms m_MyFormsObject;
        
        internal static global::ManageDB.My.MyApplication Application {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get {
                if ((m_AppObject == null)) {
                    m_AppObject = new global::ManageDB.My.MyApplication();
                }
                return m_AppObject;
            }
        }
        
        internal static global::ManageDB.My.MyProject.MyForms Forms {
            [global::System.Diagnostics.DebuggerHiddenAttribute()]
            get {
                if ((m_MyFormsObject == null)) {
                    m_MyFormsObject = new global::ManageDB.My.MyProject.MyForms();
                }
                return m_MyFormsObject;
            }
        }
        
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        internal sealed class MyForms {
            
            private global::ManageDB.frmManageDBiCom m_frmManageDBiCom;
            
            // The default instance: made on first use, and made again once the form is disposed.
            public global::ManageDB.frmManageDBiCom frmManageDBiCom {
                [global::System.Diagnostics.DebuggerHiddenAttribute()]
                get {
                    if (((m_frmManageDBiCom == null) 
                                || m_frmManageDBiCom.IsDisposed)) {
                        m_frmManageDBiCom = new global::ManageDB.frmManageDBiCom();
                    }
                    return m_frmManageDBiCom;
                }
            }
        }
    }
}

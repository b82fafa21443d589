namespace turbo05.My;

using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;

[Microsoft.VisualBasic.HideModuleName]
[System.CodeDom.Compiler.GeneratedCode("MyTemplate", "11.0.0.0")]
internal static class MyProject
{
    [System.ComponentModel.Design.HelpKeyword("My.Computer")]
    internal static global::turbo05.My.MyComputer Computer
    {
        [System.Diagnostics.DebuggerHidden()]
        get
        {
            return m_ComputerObjectProvider.GetInstance;
        }
    }
    
    private static readonly ThreadSafeObjectProvider<global::turbo05.My.MyComputer> m_ComputerObjectProvider = new ThreadSafeObjectProvider<global::turbo05.My.MyComputer>();
    
    [System.ComponentModel.Design.HelpKeyword("My.Application")]
    internal static global::turbo05.My.MyApplication Application
    {
        [System.Diagnostics.DebuggerHidden()]
        get
        {
            return m_AppObjectProvider.GetInstance;
        }
    }
    
    private static readonly ThreadSafeObjectProvider<global::turbo05.My.MyApplication> m_AppObjectProvider = new ThreadSafeObjectProvider<global::turbo05.My.MyApplication>();
    
    [System.ComponentModel.Design.HelpKeyword("My.User")]
    internal static global::Microsoft.VisualBasic.ApplicationServices.User User
    {
        [System.Diagnostics.DebuggerHidden()]
        get
        {
            return m_UserObjectProvider.GetInstance;
        }
    }
    
    private static readonly ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User> m_UserObjectProvider = new ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User>();
    
    [System.ComponentModel.Design.HelpKeyword("My.Forms")]
    internal static global::turbo05.My.MyProject.MyForms Forms
    {
        [System.Diagnostics.DebuggerHidden()]
        get
        {
            return m_MyFormsObjectProvider.GetInstance;
        }
    }
    
    private static ThreadSafeObjectProvider<global::turbo05.My.MyProject.MyForms> m_MyFormsObjectProvider = new ThreadSafeObjectProvider<global::turbo05.My.MyProject.MyForms>();
    
    [System.ComponentModel.Design.HelpKeyword("My.WebServices")]
    internal static global::turbo05.My.MyProject.MyWebServices WebServices
    {
        [System.Diagnostics.DebuggerHidden()]
        get
        {
            return m_MyWebServicesObjectProvider.GetInstance;
        }
    }
    
    private static readonly ThreadSafeObjectProvider<global::turbo05.My.MyProject.MyWebServices> m_MyWebServicesObjectProvider = new ThreadSafeObjectProvider<global::turbo05.My.MyProject.MyWebServices>();

    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::Microsoft.VisualBasic.MyGroupCollection("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
    internal sealed class MyForms
    {
        public Form1 Form1
        {
            [System.Diagnostics.DebuggerHidden()]
            get
            {
                m_Form1 = Create__Instance__<Form1>(m_Form1);
                return m_Form1;
            }
            [System.Diagnostics.DebuggerHidden()]
            set
            {
                if (ReferenceEquals(value, m_Form1))
                    return;
                if (value is object)
                    throw new System.ArgumentException("Property can only be set to Nothing");
                Dispose__Instance__(ref m_Form1);
            }
        }
        
        [EditorBrowsable(EditorBrowsableState.Never)]
        public Form1 m_Form1;
        
        [System.Diagnostics.DebuggerHidden]
        private static T Create__Instance__<T>(T Instance)
            where T : global::System.Windows.Forms.Form, new()
        {
            bool SetProjectError(global::System.Exception exception)
            {
                global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(exception);
                return true;
            }

            if (Instance is null || Instance.IsDisposed)
            {
                if (m_FormBeingCreated is object)
                {
                    if (m_FormBeingCreated.ContainsKey(typeof(T)))
                        throw new global::System.InvalidOperationException(global::Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_RecursiveFormCreate", new string[0]));
                }
                else
                {
                    m_FormBeingCreated = new global::System.Collections.Hashtable();
                }
                m_FormBeingCreated.Add(typeof(T), null);
                try
                {
                    return new T();
                }
                catch (global::System.Reflection.TargetInvocationException ex) when (SetProjectError(ex) && ex.InnerException is object)
                {
                    string Message = global::Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_SeeInnerException", new string[] { ex.InnerException.Message });
                    throw new global::System.InvalidOperationException(Message, ex.InnerException);
                }
                finally
                {
                    m_FormBeingCreated.Remove(typeof(T));
                }
            }

            return Instance;
        }
        
        [System.Diagnostics.DebuggerHidden()]
        private void Dispose__Instance__<T>(ref T instance)
            where T : global::System.Windows.Forms.Form
        {
            instance.Dispose();
            instance = null;
        }

        [System.Diagnostics.DebuggerHidden()]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public MyForms() : base()
        {
        }   

        [EditorBrowsable(EditorBrowsableState.Never)]
        public override bool Equals(object o)
        {
            return base.Equals(RuntimeHelpers.GetObjectValue(o));
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        public override int GetHashCode()
        {
            return base.GetHashCode();
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        internal new Type GetType()
        {
            return typeof(MyProject.MyForms);
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        public override string ToString()
        {
            return base.ToString();
        }
        
        [System.ThreadStatic()]
        private static global::System.Collections.Hashtable m_FormBeingCreated;
    }

    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::Microsoft.VisualBasic.MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
    internal sealed class MyWebServices
    {
        [System.Diagnostics.DebuggerHidden()]
        private static T Create__Instance__<T>(T instance)
            where T : new()
        {
            if (instance is null)
                return new T();
            return instance;
        }
        
        [System.Diagnostics.DebuggerHidden()]
        private void Dispose__Instance__<T>(ref T instance)
        {
            instance = default;
        }

        [System.Diagnostics.DebuggerHidden()]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public MyWebServices() : base()
        {
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        [System.Diagnostics.DebuggerHidden()]
        public override bool Equals(object o)
        {
            return base.Equals(RuntimeHelpers.GetObjectValue(o));
        }

        [System.Diagnostics.DebuggerHidden()]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public override int GetHashCode()
        {
            return base.GetHashCode();
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        [System.Diagnostics.DebuggerHidden()]
        internal new Type GetType()
        {
            return typeof(MyProject.MyWebServices);
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        [System.Diagnostics.DebuggerHidden()]
        public override string ToString()
        {
            return base.ToString();
        }
    }

    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
    [global::System.Runtime.InteropServices.ComVisible(false)]
    internal sealed class ThreadSafeObjectProvider<T>
        where T : new()
    {
        [System.ThreadStatic()]
        private static T m_ThreadStaticValue;

        internal T GetInstance
        {
            [System.Diagnostics.DebuggerHidden()]
            get
            {
                if (m_ThreadStaticValue == null)
                    m_ThreadStaticValue = new T();
                return m_ThreadStaticValue;
            }
        }

        [System.Diagnostics.DebuggerHidden()]
        [EditorBrowsable(EditorBrowsableState.Never)]
        public ThreadSafeObjectProvider() : base()
        {
        }
    }
}

/*
 * Gives lazily created, per-thread access points for the application, computer, user, default form
 * instances and web service proxies. Each static property reads from a ThreadSafeObjectProvider,
 * whose thread-static field makes every thread build and keep its own instance on first access.
 * MyForms holds one default instance per form type. Its getters pass the stored field through
 * Create__Instance__, which builds a new form when the field is null or the form is disposed.
 * Setting such a property to null disposes the form, so the next read builds a fresh one.
 * MyWebServices uses the same get-or-create pattern but clears without disposing.
 */
namespace default1.My {
    using System;
    
    
    /// <summary>
    ///   Provides access to the My.Computer object.
    /// </summary>
    [global::Microsoft.VisualBasic.HideModuleNameAttribute()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "11.0.0.0")]
    internal static partial class MyProject {
        
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::Microsoft.VisualBasic.MyGroupCollectionAttribute("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
        internal sealed partial class MyForms {
            
            /// <summary>
            /// Returns Instance unchanged when it is live; otherwise constructs a new T. The
            /// thread-static m_FormBeingCreated table records which form types are mid-construction
            /// on this thread. A form whose constructor reads its own default-instance property is
            /// therefore caught here, instead of recursing until the stack overflows.
            /// </summary>
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            [global::System.Diagnostics.DebuggerHidden()]
            private static T Create__Instance__<T>(T Instance) where T : global::System.Windows.Forms.Form, new() {
                // Exception filter helper that records the exception in the Visual Basic project
                // error state and returns true, so the catch below always runs after the error is
                // recorded.
                System.Func<System.Exception,bool> setProjectError = (System.Exception e) => {
                    Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(e);
                    return true;
                };
                // A disposed form cannot be shown again, so it is treated like a missing one and
                // replaced.
                if (((Instance == null) || Instance.IsDisposed)) {
                    if ((m_FormBeingCreated != null)) {
                        // A key that is already present means this thread is inside T's own
                        // constructor, e.g. form1's constructor touching My.Forms.form1.
                        if (m_FormBeingCreated.ContainsKey(typeof(T))) {
                            throw new System.InvalidOperationException(Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_RecursiveFormCreate"));
                        }
                    }
                    else {
                        m_FormBeingCreated = new global::System.Collections.Hashtable();
                    }
                    // The marker is added before construction and removed in finally, so it is
                    // cleared whether the constructor succeeds or throws, and a later creation of
                    // the same type on this thread is allowed.
                    m_FormBeingCreated.Add(typeof(T), null);
                    try {
                        // new T() under the new() constraint uses reflection-based activation,
                        // which wraps exceptions thrown by the form's constructor in
                        // TargetInvocationException.
                        return new T();
                    }
                    catch (global::System.Reflection.TargetInvocationException ex) when (setProjectError(ex))
                    {
                        // Unwraps the constructor's own exception: its message is placed into a
                        // localized pattern and the original is kept as InnerException, so callers
                        // see the real cause rather than the reflection wrapper.
                        if ((ex.InnerException != null)) {
                            string pattern = Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_SeeInnerException");
                            throw new System.InvalidOperationException(global::System.String.Format(pattern, ex.InnerException.Message), ex.InnerException);
                        }
                        else {
                            throw;
                        }
                    }
                    finally {
                        m_FormBeingCreated.Remove(typeof(T));
                    }
                }
                // A live instance is reused as is, so repeated property reads return the same form
                // object.
                return Instance;
            }
            
            /// <summary>
            /// Disposes the form and nulls the caller's field through ref, which is what lets the
            /// next property read create a new instance.
            /// </summary>
            [global::System.Diagnostics.DebuggerHidden()]
            private void Dispose__Instance__<T>(ref T instance) where T : global::System.Windows.Forms.Form {
                instance.Dispose();
                instance = null;
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public MyForms() {
            }
            
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public override bool Equals(object o) {
                // GetObjectValue only copies a boxed value type, so for reference arguments this
                // is plain object equality.
                return base.Equals(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(o));
            }
            
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public override int GetHashCode() {
                return base.GetHashCode();
            }
            
            /// <summary>
            /// Hides Object.GetType for callers inside the assembly and returns the MyForms type
            /// directly.
            /// </summary>
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            internal new System.Type GetType() {
                return typeof(MyProject.MyForms);
            }
            
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public override string ToString() {
                return base.ToString();
            }
            
            /// <summary>
            /// Per-thread set of form types currently being constructed, created on first use in
            /// Create__Instance__. Keys are Type objects and the values are unused nulls.
            /// </summary>
            [global::System.ThreadStatic()]
            private static global::System.Collections.Hashtable m_FormBeingCreated;
            
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public default1.deletenames m_deletenames;
            
            /// <summary>
            /// Reading creates the form on demand, including after disposal. Null is the only value
            /// accepted on write, and it disposes the current form.
            /// </summary>
            public default1.deletenames deletenames {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    this.m_deletenames = Create__Instance__(this.m_deletenames);
                    return this.m_deletenames;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    // Covers both assigning the current instance and assigning null when nothing
                    // exists, so neither case disposes anything.
                    if ((value == this.m_deletenames)) {
                        return;
                    }
                    // Any other non-null form is rejected. A default instance can only be replaced
                    // by clearing it and then reading the property again.
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    // Reached only with value null and a form present: the form is disposed and
                    // the field cleared.
                    this.Dispose__Instance__(ref this.m_deletenames);
                }
            }
            
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public default1.form1 m_form1;
            
            /// <summary>
            /// Follows the same lazy-create and null-only-set rules as deletenames, applied to
            /// form1.
            /// </summary>
            public default1.form1 form1 {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    this.m_form1 = Create__Instance__(this.m_form1);
                    return this.m_form1;
                }
                [global::System.Diagnostics.DebuggerHidden()]
                set {
                    if ((value == this.m_form1)) {
                        return;
                    }
                    if ((value != null)) {
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    this.Dispose__Instance__(ref this.m_form1);
                }
            }
        }
        
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::Microsoft.VisualBasic.MyGroupCollectionAttribute("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
        internal sealed partial class MyWebServices {
            
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            [global::System.Diagnostics.DebuggerHidden()]
            public override bool Equals(object o) {
                return base.Equals(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(o));
            }
            
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            [global::System.Diagnostics.DebuggerHidden()]
            public override int GetHashCode() {
                return base.GetHashCode();
            }
            
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            [global::System.Diagnostics.DebuggerHidden()]
            internal new System.Type GetType() {
                return typeof(MyProject.MyWebServices);
            }
            
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            [global::System.Diagnostics.DebuggerHidden()]
            public override string ToString() {
                return base.ToString();
            }
            
            /// <summary>
            /// Returns the stored proxy if there is one, else a new one. Unlike the form version,
            /// there is no disposed check and no recursion guard.
            /// </summary>
            [global::System.Diagnostics.DebuggerHidden()]
            private static T Create__Instance__<T>(T instance) where T : new() {
                if ((instance == null)) {
                    return new T();
                }
                else {
                    return instance;
                }
            }
            
            /// <summary>
            /// Only resets the reference to default(T); the proxy object itself is not disposed
            /// here.
            /// </summary>
            [global::System.Diagnostics.DebuggerHidden()]
            private void Dispose__Instance__<T>(ref T instance) {
                instance = default(T);
            }
            
            [global::System.Diagnostics.DebuggerHidden()]
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public MyWebServices() {
            }
        }
    }
    
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    internal static partial class MyProject {
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Computer")]
        internal static global::default1.My.MyComputer Computer {
            [global::System.Diagnostics.DebuggerHidden()]
            get {
                // Each thread gets its own MyComputer, built on that thread's first read.
                return m_ComputerObjectProvider.GetInstance;
            }
        }
        
        private static readonly ThreadSafeObjectProvider<global::default1.My.MyComputer> m_ComputerObjectProvider = new ThreadSafeObjectProvider<global::default1.My.MyComputer>();
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Application")]
        internal static global::default1.My.MyApplication Application {
            [global::System.Diagnostics.DebuggerHidden()]
            get {
                return m_AppObjectProvider.GetInstance;
            }
        }
        
        private static readonly ThreadSafeObjectProvider<global::default1.My.MyApplication> m_AppObjectProvider = new ThreadSafeObjectProvider<global::default1.My.MyApplication>();
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.User")]
        internal static global::Microsoft.VisualBasic.ApplicationServices.User User {
            [global::System.Diagnostics.DebuggerHidden()]
            get {
                return m_UserObjectProvider.GetInstance;
            }
        }
        
        private static readonly ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User> m_UserObjectProvider = new ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User>();
        
        /// <summary>
        /// Because the provider is per-thread, default form instances are per-thread too. A form
        /// read through My.Forms on a worker thread is a different object from the one read on the
        /// UI thread.
        /// </summary>
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.Forms")]
        internal static MyForms Forms {
            [global::System.Diagnostics.DebuggerHidden()]
            get {
                return m_MyFormsObjectProvider.GetInstance;
            }
        }
        
        private static ThreadSafeObjectProvider<MyForms> m_MyFormsObjectProvider = new ThreadSafeObjectProvider<MyForms>();
        
        [global::System.ComponentModel.Design.HelpKeywordAttribute("My.WebServices")]
        internal static MyWebServices WebServices {
            [global::System.Diagnostics.DebuggerHidden()]
            get {
                return m_MyWebServicesObjectProvider.GetInstance;
            }
        }
        
        private static readonly ThreadSafeObjectProvider<MyWebServices> m_MyWebServicesObjectProvider = new ThreadSafeObjectProvider<MyWebServices>();
        
        /// <summary>
        /// Lazily supplies one T per thread. The backing field is static and thread-static, so it
        /// belongs to the closed type rather than to one provider object. Two providers of the same
        /// T on one thread therefore return the same instance.
        /// </summary>
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
        [global::System.Runtime.InteropServices.ComVisible(false)]
        internal sealed class ThreadSafeObjectProvider<T> where T : new() {

            [global::System.Diagnostics.DebuggerHidden()]
            [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Never)]
            public ThreadSafeObjectProvider() {
            }
            
            internal T GetInstance {
                [global::System.Diagnostics.DebuggerHidden()]
                get {
                    // The field is null on each thread's first access, since thread-static fields
                    // start at their default value on every thread.
                    if ((m_ThreadStaticValue == null)) {
                        m_ThreadStaticValue = new T();
                    }
                    return m_ThreadStaticValue;
                }
            }
            
            [global::System.ThreadStatic()]
            private static T m_ThreadStaticValue;
        }
    }
}

/*
 * Holds the application's settings as a single synchronized instance and arranges for it to be
 * saved at shutdown. The first read of Default hooks AutoSaveSettings to the application's
 * Shutdown event once, using a flag checked before and after taking a lock. At shutdown the
 * settings are saved only if SaveMySettingsOnExit is set.
 */
namespace default1.My {
    using System;
    
    
    /// <summary>
    ///   Provides access to the My.Settings object.
    /// </summary>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.10.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
    internal sealed partial class MySettings : global::System.Configuration.ApplicationSettingsBase {
        
        /// <summary>
        /// Set once the Shutdown handler is attached. It is read without the lock as a fast path,
        /// then rechecked under the lock so two threads cannot both attach it.
        /// </summary>
        private static bool addedHandler;
        
        private static object addedHandlerLockObject = new object();
        
        public MySettings() {
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        private static void AutoSaveSettings(object sender, global::System.EventArgs e) {
            if (My.MyProject.Application.SaveMySettingsOnExit) {
                MySettingsProperty.Settings.Save();
            }
        }
        
        public static MySettings Default {
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            get {
                if ((addedHandler == false)) {
                    object objLock = addedHandlerLockObject;
                    // Throws if the lock target were a value type, because each boxing would
                    // produce a different lock object.
                    global::Microsoft.VisualBasic.CompilerServices.ObjectFlowControl.CheckForSyncLockOnValueType(objLock);
                    bool lockTaken = false;
                    try {
                        // lockTaken tells the finally block whether Monitor.Enter actually
                        // acquired the lock, so Exit runs only when the lock is held.
                        global::System.Threading.Monitor.Enter(objLock, ref lockTaken);
                        if ((addedHandler == false)) {
                            My.MyProject.Application.Shutdown += AutoSaveSettings;
                            addedHandler = true;
                        }
                    }
                    finally {
                        if (lockTaken) {
                            global::System.Threading.Monitor.Exit(objLock);
                        }
                    }
                }
                return defaultInstance;
            }
        }

        /// <summary>
        /// Synchronized wraps the instance for thread-safe property access, and Default always
        /// returns this same wrapper.
        /// </summary>
        private static MySettings defaultInstance = ((MySettings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new MySettings())));
    }
}

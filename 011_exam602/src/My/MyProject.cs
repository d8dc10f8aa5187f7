/*
 * Lazily creates, once per thread, the application, computer, user, forms and web-services objects
 * exposed as static properties of MyProject. Each property reads a ThreadSafeObjectProvider that
 * keeps its instance in a [ThreadStatic] field, so every thread builds and sees its own copy.
 * MyForms creates Form1 the first time its property is read and again after it has been disposed,
 * refuses recursive creation of the same form type on one thread, and disposes the form when the
 * property is set to null. MySettings exposes one synchronized settings instance and, on first
 * access of Default, registers a shutdown handler that saves settings when the application asks
 * for that.
 */
namespace exam6_02.My {
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.ComponentModel;
    using System.ComponentModel.Design;
    using System.Collections;
    using System.Diagnostics;
    using System.Runtime.InteropServices;
    using System.Windows.Forms;
    
    
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    [HideModuleName()]
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "11.0.0.0")]
    internal sealed class MyProject {

        /// <summary>
        /// Each provider closes the generic type over a different T, so each has its own separate
        /// thread-static storage.
        /// </summary>
        private static readonly ThreadSafeObjectProvider<MyComputer> m_ComputerObjectProvider = new ThreadSafeObjectProvider<MyComputer>();

        private static readonly ThreadSafeObjectProvider<MyApplication> m_AppObjectProvider = new ThreadSafeObjectProvider<MyApplication>();

        private static readonly ThreadSafeObjectProvider<Microsoft.VisualBasic.ApplicationServices.User> m_UserObjectProvider = new ThreadSafeObjectProvider<Microsoft.VisualBasic.ApplicationServices.User>();

        private static ThreadSafeObjectProvider<MyForms> m_MyFormsObjectProvider = new ThreadSafeObjectProvider<MyForms>();

        private static readonly ThreadSafeObjectProvider<MyWebServices> m_MyWebServicesObjectProvider = new ThreadSafeObjectProvider<MyWebServices>();

        [System.Diagnostics.DebuggerHidden()]
        [HelpKeywordAttribute("My.Computer")]
        internal static MyComputer Computer {
            get {
                // The first read on a thread constructs a MyComputer, and later reads on that same
                // thread return that same object.
                return m_ComputerObjectProvider.GetInstance;
            }
        }

        [System.Diagnostics.DebuggerHidden()]
        [HelpKeywordAttribute("My.Application")]
        internal static MyApplication Application {
            get {
                return m_AppObjectProvider.GetInstance;
            }
        }

        [System.Diagnostics.DebuggerHidden()]
        [HelpKeywordAttribute("My.User")]
        internal static Microsoft.VisualBasic.ApplicationServices.User User {
            get {
                return m_UserObjectProvider.GetInstance;
            }
        }

        [System.Diagnostics.DebuggerHidden()]
        [HelpKeywordAttribute("My.Forms")]
        internal static MyForms Forms {
            get {
                return m_MyFormsObjectProvider.GetInstance;
            }
        }

        [System.Diagnostics.DebuggerHidden()]
        [HelpKeywordAttribute("My.WebServices")]
        internal static MyWebServices WebServices {
            get {
                return m_MyWebServicesObjectProvider.GetInstance;
            }
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        [MyGroupCollection("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
        internal sealed class MyForms {

            /// <summary>
            /// Records which form types are under construction on the current thread; it stays null
            /// on a thread until the first form is created there.
            /// </summary>
            [ThreadStatic()]
            private static System.Collections.Hashtable m_FormBeingCreated;

            [EditorBrowsable(EditorBrowsableState.Never)]
            public Form1 m_Form1;

            [EditorBrowsable(EditorBrowsableState.Never)]
            public override bool Equals(object o) {
                return base.Equals(o);
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            public override int GetHashCode() {
                return base.GetHashCode();
            }

            /// <summary>
            /// Hides object.GetType with new and returns typeof(MyForms) directly.
            /// </summary>
            [EditorBrowsable(EditorBrowsableState.Never)]
            internal new System.Type GetType() {
                return typeof(MyForms);
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            public override string ToString() {
                return base.ToString();
            }

            [System.Diagnostics.DebuggerHidden()]
            private static T Create__Instance__<T>(T instance) where T : Form, new() {
                // A stored form that is still alive is returned unchanged; a new one is built only
                // when the field is null or the form has been disposed.
                if ((instance == null) || instance.IsDisposed) {
                    if ((m_FormBeingCreated != null)) {
                        // Throws if T is already being built on this thread, for example when the
                        // form's own constructor reads this property, instead of recursing without
                        // end.
                        if (m_FormBeingCreated.ContainsKey(typeof(T))) {
                            throw new System.InvalidOperationException(Utils.GetResourceString("WinForms_RecursiveFormCreate"));
                        }
                    }
                    else {
                        m_FormBeingCreated = new System.Collections.Hashtable();
                    }
                    // Marks T as in progress; the finally block removes the mark whether the
                    // constructor succeeds or throws, so a failed attempt does not block later
                    // attempts.
                    m_FormBeingCreated.Add(typeof(T), null);
                    try {
                        return new T();
                    }
                    catch (System.Reflection.TargetInvocationException ex) when (ex.InnerException != null) {
                        string resourceString = Utils.GetResourceString("WinForms_SeeInnerException", ex.InnerException.Message);
                        throw new System.InvalidOperationException(resourceString, ex.InnerException);
                    }
                    finally {
                        m_FormBeingCreated.Remove(typeof(T));
                    }
                }
                return instance;
            }

            [System.Diagnostics.DebuggerHidden()]
            private void Dispose__Instance__<T>(ref T instance) where T : Form {
                // Setting the field to null through ref ensures the next read of the property
                // creates a new form.
                instance.Dispose();
                instance = null;
            }

            public Form1 Form1 {
                [System.Diagnostics.DebuggerHidden()]
                get {
                    // The result is written back so that a form replacing a disposed one is kept
                    // for later reads.
                    m_Form1 = Create__Instance__(m_Form1);
                    return m_Form1;
                }
                [System.Diagnostics.DebuggerHidden()]
                set {
                    // Assigning the current value does nothing, so assigning null when no form
                    // exists never reaches Dispose with a null instance.
                    if ((value == m_Form1)) {
                        return;
                    }
                    if ((value != null)) {
                        // Only null may be assigned; any other different value is rejected.
                        throw new System.ArgumentException("Property can only be set to Nothing");
                    }
                    // Disposes the current form and clears the field; the next read of the
                    // property creates a fresh Form1.
                    Dispose__Instance__(ref m_Form1);
                }
            }
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        [MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
        internal sealed class MyWebServices {

            [EditorBrowsable(EditorBrowsableState.Never)]
            [System.Diagnostics.DebuggerHidden()]
            public override bool Equals(object o) {
                return base.Equals(o);
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            [System.Diagnostics.DebuggerHidden()]
            public override int GetHashCode() {
                return base.GetHashCode();
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            [System.Diagnostics.DebuggerHidden()]
            internal new System.Type GetType() {
                return typeof(MyWebServices);
            }

            [EditorBrowsable(EditorBrowsableState.Never)]
            [System.Diagnostics.DebuggerHidden()]
            public override string ToString() {
                return base.ToString();
            }

            /// <summary>
            /// Unlike the forms version, this checks only for null, with no disposed check and no
            /// recursion guard.
            /// </summary>
            [System.Diagnostics.DebuggerHidden()]
            private static T Create__Instance__<T>(T instance) where T : new() {
                if ((instance == null)) {
                    return new T();
                }
                else {
                    return instance;
                }
            }

            [System.Diagnostics.DebuggerHidden()]
            private void Dispose__Instance__<T>(ref T instance) {
                // Disposal here only clears the reference; nothing is disposed.
                instance = default(T);
            }
        }

        [EditorBrowsable(EditorBrowsableState.Never)]
        [ComVisible(false)]
        internal sealed class ThreadSafeObjectProvider<T>
            where T : new() {

            /// <summary>
            /// Because the field is [ThreadStatic], each thread starts it at default(T) and fills
            /// it independently.
            /// </summary>
            [ThreadStatic()]
            private static T m_ThreadStaticValue;

            internal T GetInstance {
                [System.Diagnostics.DebuggerHidden()]
                get {
                    // This check-then-create needs no lock, because no other thread can see this
                    // thread's field.
                    if ((m_ThreadStaticValue == null)) {
                        m_ThreadStaticValue = new T();
                    }
                    return m_ThreadStaticValue;
                }
            }
        }
    }
}

namespace exam6_02.My {
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0")]
    [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
    internal sealed class MySettings : global::System.Configuration.ApplicationSettingsBase {
        
        /// <summary>
        /// Records whether AutoSaveSettings has been attached to Shutdown, so it is attached at
        /// most once.
        /// </summary>
        private static bool addedHandler;
        
        private static object addedHandlerLockObject = new object();
        
        public MySettings() {
        }
        
        [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
        [global::System.ComponentModel.EditorBrowsableAttribute(global::System.ComponentModel.EditorBrowsableState.Advanced)]
        private static void AutoSaveSettings(global::System.Object sender, global::System.EventArgs e) {
            // Settings are saved on shutdown only when the application's SaveMySettingsOnExit flag
            // is true.
            if (MyProject.Application.SaveMySettingsOnExit) {
                MySettingsProperty.Settings.Save();
            }
        }
        
        public static MySettings Default {
            get {
                 // Double-checked locking: the outer test skips the lock once the handler has been
                 // registered, and the inner test stops two racing threads from both attaching it.
                 if ((addedHandler == false)) {
                    lock (addedHandlerLockObject) {
                        if ((addedHandler == false)) {
                            MyProject.Application.Shutdown += new global::Microsoft.VisualBasic.ApplicationServices.ShutdownEventHandler(MySettings.AutoSaveSettings);
                            addedHandler = true;
                        }
                    }
                }
                return defaultInstance;
            }
        }
        
        /// <summary>
        /// Created when the type initializes; ApplicationSettingsBase.Synchronized returns a
        /// wrapper that is safe to use from several threads.
        /// </summary>
        private static MySettings defaultInstance = ((MySettings)(global::System.Configuration.ApplicationSettingsBase.Synchronized(new MySettings())));
    }
}

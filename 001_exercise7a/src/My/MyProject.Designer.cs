namespace exercise7a.My
{
	[global::Microsoft.VisualBasic.CompilerServices.StandardModule()]
	[global::Microsoft.VisualBasic.HideModuleName()]
	[global::System.CodeDom.Compiler.GeneratedCode("MyTemplate", "11.0.0.0")]
	internal sealed class MyProject
	{
		static readonly global::exercise7a.My.MyProject.ThreadSafeObjectProvider<global::exercise7a.My.MyComputer> m_ComputerObjectProvider = new global::exercise7a.My.MyProject.ThreadSafeObjectProvider<global::exercise7a.My.MyComputer>();

		[global::System.ComponentModel.Design.HelpKeyword("My.Computer")]
		internal static global::exercise7a.My.MyComputer Computer {
			[global::System.Diagnostics.DebuggerHidden()]
			get {
				return exercise7a.My.MyProject.m_ComputerObjectProvider.GetInstance;
			}
		}

		static readonly global::exercise7a.My.MyProject.ThreadSafeObjectProvider<global::exercise7a.My.MyApplication> m_AppObjectProvider = new global::exercise7a.My.MyProject.ThreadSafeObjectProvider<global::exercise7a.My.MyApplication>();

		[global::System.ComponentModel.Design.HelpKeyword("My.Application")]
		internal static global::exercise7a.My.MyApplication Application {
			[global::System.Diagnostics.DebuggerHidden()]
			get {
				return exercise7a.My.MyProject.m_AppObjectProvider.GetInstance;
			}
		}

		static readonly global::exercise7a.My.MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User> m_UserObjectProvider = new global::exercise7a.My.MyProject.ThreadSafeObjectProvider<global::Microsoft.VisualBasic.ApplicationServices.User>();

		[global::System.ComponentModel.Design.HelpKeyword("My.User")]
		internal static global::Microsoft.VisualBasic.ApplicationServices.User User {
			[global::System.Diagnostics.DebuggerHidden()]
			get {
				return exercise7a.My.MyProject.m_UserObjectProvider.GetInstance;
			}
		}

		static global::exercise7a.My.MyProject.ThreadSafeObjectProvider<global::exercise7a.My.MyProject.MyForms> m_MyFormsObjectProvider = new global::exercise7a.My.MyProject.ThreadSafeObjectProvider<global::exercise7a.My.MyProject.MyForms>();

		[global::System.ComponentModel.Design.HelpKeyword("My.Forms")]
		internal static global::exercise7a.My.MyProject.MyForms Forms {
			[global::System.Diagnostics.DebuggerHidden()]
			get {
				return exercise7a.My.MyProject.m_MyFormsObjectProvider.GetInstance;
			}
		}

		static readonly global::exercise7a.My.MyProject.ThreadSafeObjectProvider<global::exercise7a.My.MyProject.MyWebServices> m_MyWebServicesObjectProvider = new global::exercise7a.My.MyProject.ThreadSafeObjectProvider<global::exercise7a.My.MyProject.MyWebServices>();

		[global::System.ComponentModel.Design.HelpKeyword("My.WebServices")]
		internal static global::exercise7a.My.MyProject.MyWebServices WebServices {
			[global::System.Diagnostics.DebuggerHidden()]
			get {
				return exercise7a.My.MyProject.m_MyWebServicesObjectProvider.GetInstance;
			}
		}

		[global::Microsoft.VisualBasic.MyGroupCollection("System.Windows.Forms.Form", "Create__Instance__", "Dispose__Instance__", "My.MyProject.Forms")]
		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		sealed internal class MyForms
		{
			[global::System.ThreadStatic()]
			static global::System.Collections.Hashtable m_FormBeingCreated;

			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			public exercise7a.Form1 m_Form1;

			[global::System.Diagnostics.DebuggerHidden()]
			static T Create__Instance__<T>(T Instance) where T : global::System.Windows.Forms.Form, new()
			{
				bool SetProjectError(global::System.Exception exception)
				{
					global::Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(exception);
					return true;
				}

				if (Instance == null || Instance.IsDisposed) {
					if ((m_FormBeingCreated != null)) {
						if (m_FormBeingCreated.ContainsKey(typeof(T)) == true) {
							throw new global::System.InvalidOperationException(global::Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_RecursiveFormCreate"));
						}
					} else {
						m_FormBeingCreated = new global::System.Collections.Hashtable();
					}
					m_FormBeingCreated.Add(typeof(T), null);
					try {
						return new T();
					} catch (global::System.Reflection.TargetInvocationException ex) when (SetProjectError(ex) && ex.InnerException != null) {
						string argmessage = global::Microsoft.VisualBasic.CompilerServices.Utils.GetResourceString("WinForms_SeeInnerException", ex.InnerException.Message);
						throw new global::System.InvalidOperationException(argmessage, ex.InnerException);
					} finally {
						m_FormBeingCreated.Remove(typeof(T));
					}
				} else {
					return Instance;
				}
			}

			[global::System.Diagnostics.DebuggerHidden()]
			void Dispose__Instance__<T>(ref T instance) where T : global::System.Windows.Forms.Form
			{
				instance.Dispose();
				instance = null;
			}

			[global::System.Diagnostics.DebuggerHidden()]
			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			public MyForms()
			{
			}

			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			public override bool Equals(object o)
			{
				return base.Equals(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(o));
			}

			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			public override int GetHashCode()
			{
				return base.GetHashCode();
			}

			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			internal new global::System.Type GetType()
			{
				return typeof(exercise7a.My.MyProject.MyForms);
			}

			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			public override string ToString()
			{
				return base.ToString();
			}

			public exercise7a.Form1 Form1 {
				[global::System.Diagnostics.DebuggerHidden()]
				get {
					m_Form1 = Create__Instance__(m_Form1);
					return m_Form1;
				}
				[global::System.Diagnostics.DebuggerHidden()]
				set {
					if (ReferenceEquals(value, m_Form1)) {
						return;
					}
					if ((value != null)) {
						throw new global::System.ArgumentException("Property can only be set to Nothing");
					}
					this.Dispose__Instance__(ref m_Form1);
				}
			}
		}

		[global::Microsoft.VisualBasic.MyGroupCollection("System.Web.Services.Protocols.SoapHttpClientProtocol", "Create__Instance__", "Dispose__Instance__", "")]
		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		sealed internal class MyWebServices
		{
			[global::System.Diagnostics.DebuggerHidden()]
			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			public override bool Equals(object o)
			{
				return base.Equals(global::System.Runtime.CompilerServices.RuntimeHelpers.GetObjectValue(o));
			}

			[global::System.Diagnostics.DebuggerHidden()]
			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			public override int GetHashCode()
			{
				return base.GetHashCode();
			}

			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			[global::System.Diagnostics.DebuggerHidden()]
			internal new global::System.Type GetType()
			{
				return typeof(exercise7a.My.MyProject.MyWebServices);
			}

			[global::System.Diagnostics.DebuggerHidden()]
			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			public override string ToString()
			{
				return base.ToString();
			}

			[global::System.Diagnostics.DebuggerHidden()]
			static T Create__Instance__<T>(T instance) where T : new()
			{
				if (instance == null) {
					return new T();
				} else {
					return instance;
				}
			}

			[global::System.Diagnostics.DebuggerHidden()]
			void Dispose__Instance__<T>(ref T instance)
			{
				instance = default(T);
			}

			[global::System.Diagnostics.DebuggerHidden()]
			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			public MyWebServices()
			{
			}
		}

		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		[global::System.Runtime.InteropServices.ComVisible(false)]
		sealed internal class ThreadSafeObjectProvider<T> where T : new()
		{
			[global::System.ThreadStatic()]
			static T m_ThreadStaticValue;

			internal T GetInstance {
				[global::System.Diagnostics.DebuggerHidden()]
				get {
					if (m_ThreadStaticValue == null) {
						m_ThreadStaticValue = new T();
					}
					return m_ThreadStaticValue;
				}
			}

			[global::System.Diagnostics.DebuggerHidden()]
			[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
			public ThreadSafeObjectProvider()
			{
			}
		}
	}
}

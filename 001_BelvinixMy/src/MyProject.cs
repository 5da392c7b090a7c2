/*
 * Holds one shared application object and one shared computer object for the program, reached
 * through the static Application and Computer properties of MyProject. MySettingsProperty passes
 * settings reads through to MySettings.Default.
 */
namespace Belvinix.My
{
	/// <summary>
	/// Gives the program one shared MyApplication and one shared MyComputer.
	/// </summary>
	[global::Microsoft.VisualBasic.HideModuleName]
	[global::Microsoft.VisualBasic.CompilerServices.StandardModule]
	[global::System.Diagnostics.DebuggerNonUserCode]
	internal sealed class MyProject
	{
		/// <summary>
		/// Both fields are set once during type initialization and are readonly, so every caller
		/// gets the same instance.
		/// </summary>
		private static readonly MyApplication application = new MyApplication();
		private static readonly MyComputer computer = new MyComputer();

		internal static MyApplication Application
		{
			get { return application; }
		}

		internal static MyComputer Computer
		{
			get { return computer; }
		}
	}

	/// <summary>
	/// Inherits from the Visual Basic ApplicationBase, whose Info property is where the module
	/// template reads the assembly version.
	/// </summary>
	[global::System.CodeDom.Compiler.GeneratedCode("MyTemplate", "10.0.0.0")]
	[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
	internal class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.ApplicationBase
	{
		public MyApplication()
		{
		}
	}

	[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
	[global::System.CodeDom.Compiler.GeneratedCode("MyTemplate", "10.0.0.0")]
	internal class MyComputer : global::Microsoft.VisualBasic.Devices.Computer
	{
		[global::System.Diagnostics.DebuggerHidden]
		[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
		public MyComputer()
		{
		}
	}

	[global::Microsoft.VisualBasic.HideModuleName]
	[global::Microsoft.VisualBasic.CompilerServices.StandardModule]
	[global::System.Diagnostics.DebuggerNonUserCode]
	internal sealed class MySettingsProperty
	{
		[global::System.ComponentModel.Design.HelpKeyword("My.Settings")]
		internal static global::My.MySettings Settings
		{
			get
			{
				// Returns MySettings.Default on each read and keeps no reference of its own.
				return global::My.MySettings.Default;
			}
		}
	}
}

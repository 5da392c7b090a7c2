namespace Belvinix.My.Templates
{
	/// <summary>
	/// Base class of ModuleTemplate: GenerationEnvironment keeps all text written, and is
	/// never cleared.
	/// </summary>
	public class ModuleTemplateBase
	{
		private readonly global::System.Text.StringBuilder generationEnvironment = new global::System.Text.StringBuilder();

		protected global::System.Text.StringBuilder GenerationEnvironment
		{
			get { return generationEnvironment; }
		}

		public void Write(string textToAppend)
		{
			generationEnvironment.Append(textToAppend);
		}
	}
}

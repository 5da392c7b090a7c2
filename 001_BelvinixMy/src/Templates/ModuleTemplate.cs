/*
 * Builds the text of a generated C# source file. It starts with a header region stamped with this
 * assembly's version and the current date, then a static class that holds one shared database
 * connection and transaction. Each Write adds to the base class's GenerationEnvironment, which
 * TransformText returns.
 */
namespace Belvinix.My.Templates
{
	[global::System.CodeDom.Compiler.GeneratedCode("Microsoft.VisualStudio.TextTemplating", "11.0.0.0")]
	public class ModuleTemplate : ModuleTemplateBase
	{
		public ModuleTemplate()
		{
		}

		public virtual string TransformText()
		{
			Write("#region \"Author\"\r\n//*********************************\r\n//BELVINIX ORM -\thttp://www.orm-project.example\r\n//*********************************\r\n//Code created with Belvinix ");

			var version = MyProject.Application.Info.Version;
			// Joins the four version parts with dots, giving text like 2.1.0.5.
			Write(version.Major + "." + version.Minor + "." + version.Build + "." + version.Revision);

			Write(" \r\n//Author: Jane Doe\r\n//Date: ");
			// The fixed pattern and the invariant culture keep the date as day/month/year whatever
			// the machine's locale.
			Write(global::System.DateTime.Now.ToString("dd/MM/yyyy", global::System.Globalization.CultureInfo.InvariantCulture));
			Write(" \r\n#endregion\r\n\r\n");
			Write("\r\n\r\nstatic class BelvinixModule\r\n{\r\n\tstatic internal System.Data.IDbConnection DbConnection;\r\n\tstatic internal System.Data.IDbTransaction DbTransaction;\r\n}");

			return GenerationEnvironment.ToString();
		}
	}
}

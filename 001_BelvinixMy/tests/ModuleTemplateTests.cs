/*
 * Checks with xUnit that ModuleTemplate output holds a four-part version, today's date and the
 * module class, and that the date keeps its slashes when the thread culture changes.
 */
using System;
using System.Globalization;
using System.Threading;
using Belvinix.My.Templates;
using Xunit;

public class ModuleTemplateTests
{
	private static string Today()
	{
		// Quoted slashes stay literal, so the expected line has slashes under any culture.
		return "//Date: " + DateTime.Now.ToString("dd'/'MM'/'yyyy") + " \r\n";
	}

	[Fact]
	public void TransformTextWritesVersionDateAndModuleAndRepeatsOnSecondCall()
	{
		var template = new ModuleTemplate();
		var text = template.TransformText();

		Assert.Matches(@"//Code created with Belvinix \d+\.\d+\.\d+\.\d+ \r\n", text);
		Assert.Contains(Today(), text);
		Assert.Contains("static class BelvinixModule\r\n{\r\n\tstatic internal System.Data.IDbConnection DbConnection;\r\n\tstatic internal System.Data.IDbTransaction DbTransaction;\r\n}", text);
		// The builder keeps the first output, so a second call returns it twice.
		Assert.Equal(text + text, template.TransformText());
	}

	[Fact]
	public void TransformTextWritesDateWithSlashesUnderAnotherCulture()
	{
		var culture = Thread.CurrentThread.CurrentCulture;
		Thread.CurrentThread.CurrentCulture = new CultureInfo("de-DE");
		try
		{
			Assert.Contains(Today(), new ModuleTemplate().TransformText());
		}
		finally
		{
			Thread.CurrentThread.CurrentCulture = culture;
		}
	}
}

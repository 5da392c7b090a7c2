// Prints the module source that ModuleTemplate generates.
class Program
{
	static void Main()
	{
		System.Console.WriteLine(new Belvinix.My.Templates.ModuleTemplate().TransformText());
	}
}

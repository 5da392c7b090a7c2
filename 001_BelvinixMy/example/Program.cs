// Prints the module source that the ValvoVio template generates.
class Program
{
	static void Main()
	{
		System.Console.WriteLine(new Belvinix.My.Templates.ValvoVio().TransformText());
	}
}

/*
 * Contract for turning an entry into text, with a document prologue and epilogue.
 */
namespace Logger_VS2010
{
	public interface ILoggerFormatter
	{
		string GetPrologue();
		string GetEpilogue();
		string FormatEntry(LoggerEntry entry);
		void TransformEntry(LoggerEntry entry);
	}
}

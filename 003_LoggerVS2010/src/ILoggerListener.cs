/*
 * Contract for a log destination that receives entries and holds a formatter.
 */
namespace Logger_VS2010
{
	public interface ILoggerListener
	{
		ILoggerFormatter Formatter { get; set; }
		void WriteEntry(LoggerEntry entry);
	}
}

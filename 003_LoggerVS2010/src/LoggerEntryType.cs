/*
 * Severity of an entry; lower numbers are more severe, and they are compared against
 * LoggerFilterLevel.
 */
namespace Logger_VS2010
{
	public enum LoggerEntryType
	{
		Error = 1,
		Warning = 2,
		Info = 3
	}
}

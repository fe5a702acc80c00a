/*
 * Most verbose type let through; each value passes types numbered at or below it.
 */
namespace Logger_VS2010
{
	public enum LoggerFilterLevel
	{
		Nothing = 0,
		Errors = 1,
		Warnings = 2,
		Infos = 3,
		Everything = 4
	}
}

/*
 * Listener whose WriteEntry only hands the entry to its formatter's TransformEntry. That call
 * edits the same object in place, so later listeners receive the trimmed, time-stamped entry.
 */
using System;
namespace Logger_VS2010
{
	public class DebugLoggerListener : ILoggerListener
	{
		ILoggerFormatter mFormatter;
		
		public DebugLoggerListener()
		{
			mFormatter = new XmlLoggerFormatter();
		}
		public void WriteEntry(LoggerEntry entry)
		{
			mFormatter.TransformEntry(entry);
		}
		public ILoggerFormatter Formatter
		{
			get
			{
				
				return mFormatter;
			}
			set
			{
				
				if (value == null)
				{
					throw new System.ArgumentNullException("value");
				}
				mFormatter = value;
			}
		}
	}
}

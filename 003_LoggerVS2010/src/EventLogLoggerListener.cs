/*
 * Sends each entry to the Windows event log under a source name given at construction, and
 * registers that source first if it is missing. WriteEntry maps the entry's type to an event log
 * type, lets the formatter trim the entry, then writes the formatted text.
 */
using System;
using System.Diagnostics;
namespace Logger_VS2010
{
	public class EventLogLoggerListener : ILoggerListener
	{
		EventLog mEventLog;
		ILoggerFormatter mFormatter;
		public EventLogLoggerListener(string sourceName)
		{
			mFormatter = new XmlLoggerFormatter();
			if (!EventLog.SourceExists(sourceName))
			{
				EventLog.CreateEventSource(sourceName, null);
			}
			mEventLog = new EventLog();
			mEventLog.Source = sourceName;
		}
		public void WriteEntry(LoggerEntry entry)
		{
			try
			{
				
				EventLogEntryType eventEntryType = 0;
				
				//map logger entry type to event log entry type
				switch (entry.Type)
				{
					case LoggerEntryType.Info:
						eventEntryType = EventLogEntryType.Information;
						break;
					case LoggerEntryType.Warning:
						eventEntryType = EventLogEntryType.Warning;
						break;
					case LoggerEntryType.Error:
						eventEntryType = EventLogEntryType.Error;
						break;
				}
				mFormatter.TransformEntry(entry);
				
				//write the formatted entry to the the event log
				mEventLog.WriteEntry(mFormatter.FormatEntry(entry), eventEntryType);
			}
			catch (Exception ex)
			{
				// Failures are only traced, so they never reach Logger, and later listeners still
				// get the entry.
				Trace.WriteLine(ex.ToString());
			}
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

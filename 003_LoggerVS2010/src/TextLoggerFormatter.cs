/*
 * Renders an entry as indented plain text, one field per line, and tidies entries before
 * rendering. FormatEntry always writes Id and Type, then each other field only when it is set, and
 * each detail as name and value lines. TransformEntry trims the text fields, fills a missing time
 * and trims detail values. The prologue and epilogue are single marker lines that
 * FileLoggerListener uses to wrap the file.
 */
using System;
using System.IO;
namespace Logger_VS2010
{
	public class TextLoggerFormatter : ILoggerFormatter
	{
		const string Prologue = "Log Start";
		const string Epilogue = "Log End";
		public string FormatEntry(LoggerEntry entry)
		{
			StringWriter aStringWriter = new StringWriter();
			
			// The id and the type each take a line. The id is -1 unless a caller passed one.
			aStringWriter.Write("\r\n\tId: " + entry.Id.ToString());
			aStringWriter.Write("\r\n\tLogger - " + entry.Type.ToString());
			
			if (entry.Message != null)
			{
				aStringWriter.Write("\r\n\tMessage: " + entry.Message);
			}
			
			if (entry.Time.CompareTo(DateTime.MinValue) != 0)
			{
				// "g" is the current culture's short date plus short time, so seconds are not
				// shown.
				aStringWriter.Write("\r\n\tTime: " + entry.Time.ToString("g"));
			}
			// An empty string is skipped here just as null is.
			if (!string.IsNullOrEmpty(entry.DomainId))
			{
				aStringWriter.Write("\r\n\tDomain Id: " + entry.DomainId);
			}
			if (!string.IsNullOrEmpty(entry.DomainName))
			{
				aStringWriter.Write("\r\n\tDomain Name: " + entry.DomainName);
			}
			if (!string.IsNullOrEmpty(entry.ThreadId))
			{
				aStringWriter.Write("\r\n\tThread Id: " + entry.ThreadId);
			}
			if (!string.IsNullOrEmpty(entry.ThreadName))
			{
				aStringWriter.Write("\r\n\tThread Name: " + entry.ThreadName);
			}
			if (!string.IsNullOrEmpty(entry.SourceMethod))
			{
				aStringWriter.Write("\r\n\tSource Method: " + entry.SourceMethod);
			}
			if (entry.Details != null)
			{
				foreach (string aName in entry.Details.Keys)
				{
					// WriteLine adds a line break after text that already starts with one, so an
					// empty line separates the detail lines.
					aStringWriter.WriteLine("\r\n\tDetail - ");
					aStringWriter.WriteLine("\r\n\t\tName: " + aName);
					// When several values share one name, the indexer joins them with commas.
					aStringWriter.WriteLine("\r\n\t\tValue: " + entry.Details[aName]);
				}
			}
			return aStringWriter.ToString();
		}
		/// <summary>
		/// DomainId and ThreadId are left untrimmed here.
		/// </summary>
		public void TransformEntry(LoggerEntry entry)
		{
			if (entry.Message != null)
			{
				entry.Message = entry.Message.Trim();
			}
			
			if (entry.Time.CompareTo(DateTime.MinValue) == 0)
			{
				entry.Time = DateTime.Now;
			}
			if (!string.IsNullOrEmpty(entry.DomainName))
			{
				entry.DomainName = entry.DomainName.Trim();
			}
			if (!string.IsNullOrEmpty(entry.ThreadName))
			{
				entry.ThreadName = entry.ThreadName.Trim();
			}
			if (!string.IsNullOrEmpty(entry.SourceMethod))
			{
				entry.SourceMethod = entry.SourceMethod.Trim();
			}
			if (entry.Details != null)
			{
				
				// AllKeys is a separate array, so setting values inside the loop does not disturb
				// the enumeration. Setting a key also collapses its values: Int32 holding " 1" and
				// "2 " becomes the single value "1,2".
				foreach (string aName in entry.Details.AllKeys)
				{
					// A key added with a null value stays null.
					entry.Details[aName] = entry.Details[aName]?.Trim();
				}
			}
		}
		public string GetEpilogue()
		{
			return TextLoggerFormatter.Epilogue;
		}
		public string GetPrologue()
		{
			return TextLoggerFormatter.Prologue;
		}
	}
}

/*
 * Renders an entry as one <Entry> XML element. The prologue is the XML declaration plus the
 * opening <LoggerDatabase> root, and the epilogue is the closing root tag, so FileLoggerListener
 * can keep a file of entries as one document. Every text value goes through CleanString to escape
 * markup characters. TransformEntry tidies the entry first, in the same way as the text formatter.
 */
using System;
using System.IO;
using System.Text;
namespace Logger_VS2010
{
	public class XmlLoggerFormatter : ILoggerFormatter
	{
		const string Prologue = "<?xml version=\"1.0\" encoding=\"utf-8\" ?>\r\n<LoggerDatabase xmlns=\"http://tempuri.org/LoggerDatabase.xsd\">";
		const string Epilogue = "</LoggerDatabase>";
		public string FormatEntry(LoggerEntry entry)
		{
			StringWriter aStringWriter = new StringWriter();
			
			aStringWriter.WriteLine("<Entry>");
			aStringWriter.WriteLine("\t<Id>" + CleanString(entry.Id.ToString()) + "</Id>");
			aStringWriter.WriteLine("\t<Type>" + CleanString(entry.Type.ToString()) + "</Type>");
			
			if (entry.Message != null)
			{
				aStringWriter.WriteLine("\t<Message>" + CleanString(entry.Message) + "</Message>");
			}
			
			if (entry.Time.CompareTo(DateTime.MinValue) != 0)
			{
				// "s" is the sortable pattern yyyy-MM-ddTHH:mm:ss, with no fraction or time zone,
				// and it does not depend on culture.
				aStringWriter.WriteLine("\t<Time>" + CleanString(entry.Time.ToString("s")) + "</Time>");
			}
			// Empty fields, like null ones, produce no element at all.
			if (!string.IsNullOrEmpty(entry.DomainId))
			{
				aStringWriter.WriteLine("\t<DomainId>" + CleanString(entry.DomainId) + "</DomainId>");
			}
			if (!string.IsNullOrEmpty(entry.DomainName))
			{
				aStringWriter.WriteLine("\t<DomainName>" + CleanString(entry.DomainName) + "</DomainName>");
			}
			if (!string.IsNullOrEmpty(entry.ThreadId))
			{
				aStringWriter.WriteLine("\t<ThreadId>" + CleanString(entry.ThreadId) + "</ThreadId>");
			}
			if (!string.IsNullOrEmpty(entry.ThreadName))
			{
				aStringWriter.WriteLine("\t<ThreadName>" + CleanString(entry.ThreadName) + "</ThreadName>");
			}
			if (!string.IsNullOrEmpty(entry.SourceMethod))
			{
				aStringWriter.WriteLine("\t<SourceMethod>" + CleanString(entry.SourceMethod) + "</SourceMethod>");
			}
			if (entry.Details != null)
			{
				
				// When several values share one name, they come back comma-joined as a single
				// Value.
				foreach (string aName in entry.Details.Keys)
				{
					aStringWriter.WriteLine("\t<Detail>");
					aStringWriter.WriteLine("\t\t<Name>" + CleanString(aName) + "</Name>");
					// A detail added with a null value is written as an empty Value.
					aStringWriter.WriteLine("\t\t<Value>" + CleanString(entry.Details[aName] ?? string.Empty) + "</Value>");
					aStringWriter.WriteLine("\t</Detail>");
				}
			}
			// The closing tag is written without a line break, so in a file, consecutive entries
			// and the closing root tag sit on the same line.
			aStringWriter.Write("</Entry>");
			return aStringWriter.ToString();
		}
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
				
				// AllKeys is a snapshot array, so assigning trimmed values inside the loop leaves
				// the enumeration intact.
				foreach (string aName in entry.Details.AllKeys)
				{
					entry.Details[aName] = entry.Details[aName]?.Trim();
				}
			}
		}
		public string GetEpilogue()
		{
			return XmlLoggerFormatter.Epilogue;
		}
		public string GetPrologue()
		{
			return XmlLoggerFormatter.Prologue;
		}
		/// <summary>
		/// Escapes only &amp;, &lt; and &gt;, so "a&lt;b &amp; c" becomes "a&amp;lt;b &amp;amp; c".
		/// Null throws, so callers check for null first.
		/// </summary>
		private static string CleanString(string input)
		{
			if (input == null)
			{
				throw new System.ArgumentNullException("input");
			}
			StringBuilder aBuilder = new StringBuilder(input);
			// The & must be replaced first. Otherwise the & in "&lt;" would be escaped again and
			// come out as "&amp;lt;".
			aBuilder.Replace("&", "&amp;");
			aBuilder.Replace("<", "&lt;");
			aBuilder.Replace(">", "&gt;");
			return aBuilder.ToString();
		}
	}
}

using System;
using System.IO;
using System.Text;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace Logger_VS2010
{
	/// <summary>
	/// Writes each entry as an &lt;Entry&gt; element. The prologue and epilogue wrap all entries in
	/// a single &lt;LoggerDatabase&gt; root, so a file is valid XML only when both are written
	/// around the entries.
	/// </summary>
	public class XmlLoggerFormatter : ILoggerFormatter
	{
		const string Prologue = "<?xml version=\"1.0\" encoding=\"utf-8\" ?>\r\n<LoggerDatabase xmlns=\"http://tempuri.org/LoggerDatabase.xsd\">";
		const string Epilogue = "</LoggerDatabase>";
		public string FormatEntry(LoggerEntry entry)
		{
			StringWriter mStringWriter = new StringWriter();
			
			mStringWriter.WriteLine("<Entry>");
			mStringWriter.WriteLine("\t<Id>" + CleanString(Conversions.ToString(entry.Id)) + "</Id>");
			mStringWriter.WriteLine("\t<Type>" + CleanString(entry.Type.ToString()) + "</Type>");
			
			if (entry.Message != null)
			{
				mStringWriter.WriteLine("\t<Message>" + CleanString(entry.Message) + "</Message>");
			}
			
			if (entry.Time.CompareTo(DateTime.MinValue) != 0)
			{
				// The "s" format gives a sortable ISO 8601 timestamp without an offset, for
				// example 2020-01-31T13:45:00.
				mStringWriter.WriteLine("\t<Time>" + CleanString(entry.Time.ToString("s")) + "</Time>");
			}
			// StrComp counts "" as equal to null, so empty fields produce no element at all.
			if (Strings.StrComp(entry.DomainId, null) != 0)
			{
				mStringWriter.WriteLine("\t<DomainId>" + CleanString(entry.DomainId) + "</DomainId>");
			}
			if (Strings.StrComp(entry.DomainName, null) != 0)
			{
				mStringWriter.WriteLine("\t<DomainName>" + CleanString(entry.DomainName) + "</DomainName>");
			}
			if (Strings.StrComp(entry.ThreadId, null) != 0)
			{
				mStringWriter.WriteLine("\t<ThreadId>" + CleanString(entry.ThreadId) + "</ThreadId>");
			}
			if (Strings.StrComp(entry.ThreadName, null) != 0)
			{
				mStringWriter.WriteLine("\t<ThreadName>" + CleanString(entry.ThreadName) + "</ThreadName>");
			}
			if (Strings.StrComp(entry.SourceMethod, null) != 0)
			{
				mStringWriter.WriteLine("\t<SourceMethod>" + CleanString(entry.SourceMethod) + "</SourceMethod>");
			}
			if (entry.Details != null)
			{
				
				// Detail names are written as element text rather than tag names, so any key
				// string is allowed, including type names such as "Int32".
				foreach (var aKey in entry.Details.Keys)
				{
					string aName = Conversions.ToString(aKey);
					mStringWriter.WriteLine("\t<Detail>");
					mStringWriter.WriteLine("\t\t<Name>" + CleanString(aName) + "</Name>");
					// A detail added with a null value is written as an empty Value.
					mStringWriter.WriteLine("\t\t<Value>" + CleanString(entry.Details[aName] ?? string.Empty) + "</Value>");
					mStringWriter.WriteLine("\t</Detail>");
				}
			}
			mStringWriter.Write("</Entry>");
			return mStringWriter.ToString();
		}
		/// <summary>
		/// Does the same normalisation as the text formatter. It trims in place and fills in a
		/// missing time with DateTime.Now.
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
			if (Strings.StrComp(entry.DomainName, null) != 0)
			{
				entry.DomainName = entry.DomainName.Trim();
			}
			if (Strings.StrComp(entry.ThreadName, null) != 0)
			{
				entry.ThreadName = entry.ThreadName.Trim();
			}
			if (Strings.StrComp(entry.SourceMethod, null) != 0)
			{
				entry.SourceMethod = entry.SourceMethod.Trim();
			}
			if (entry.Details != null)
			{
				
				foreach (var aKey in entry.Details.AllKeys)
				{
					string aName = Conversions.ToString(aKey);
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
		/// Escapes only &amp;, &lt; and &gt; for element content. Quotes are left unescaped, so the
		/// result must not be put into attribute values.
		/// </summary>
		private static string CleanString(string input)
		{
			if (input == null)
			{
				throw new System.ArgumentNullException("input");
			}
			StringBuilder aHelper = new StringBuilder(input);
			// The & must be replaced first. Otherwise the & in "&lt;" would be escaped again and
			// come out as "&amp;lt;".
			aHelper.Replace("&", "&amp;");
			aHelper.Replace("<", "&lt;");
			aHelper.Replace(">", "&gt;");
			return aHelper.ToString();
		}
	}
}

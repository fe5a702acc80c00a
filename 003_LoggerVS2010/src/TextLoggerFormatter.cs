using System;
using System.IO;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
namespace Logger_VS2010
{
	/// <summary>
	/// Turns an entry into indented plain-text lines, one labelled field per line. Fields that are
	/// null or DateTime.MinValue are left out.
	/// </summary>
	public class TextLoggerFormatter : ILoggerFormatter
	{
		const string Prologue = "Log Start";
		const string Epilogue = "Log End";
		public string FormatEntry(LoggerEntry entry)
		{
			StringWriter mStringWriter = new StringWriter();
			
			// The id and the type each take a line. The id is -1 unless a caller passed one.
			mStringWriter.Write("\r\n\tId: " + Conversions.ToString(entry.Id));
			mStringWriter.Write("\r\n\tLogger - " + entry.Type.ToString());
			
			if (entry.Message != null)
			{
				mStringWriter.Write("\r\n\tMessage: " + entry.Message);
			}
			
			// DateTime.MinValue stands for "time not set", so the Time line is written only when a
			// real time is present.
			if (entry.Time.CompareTo(DateTime.MinValue) != 0)
			{
				mStringWriter.Write("\r\n\tTime: " + entry.Time.ToString("g"));
			}
			// StrComp treats null and "" as equal, so an empty string is skipped here just as null
			// is.
			if (Strings.StrComp(entry.DomainId, null) != 0)
			{
				mStringWriter.Write("\r\n\tDomain Id: " + entry.DomainId);
			}
			if (Strings.StrComp(entry.DomainName, null) != 0)
			{
				mStringWriter.Write("\r\n\tDomain Name: " + entry.DomainName);
			}
			if (Strings.StrComp(entry.ThreadId, null) != 0)
			{
				mStringWriter.Write("\r\n\tThread Id: " + entry.ThreadId);
			}
			if (Strings.StrComp(entry.ThreadName, null) != 0)
			{
				mStringWriter.Write("\r\n\tThread Name: " + entry.ThreadName);
			}
			if (Strings.StrComp(entry.SourceMethod, null) != 0)
			{
				mStringWriter.Write("\r\n\tSource Method: " + entry.SourceMethod);
			}
			if (entry.Details != null)
			{
				// Each detail writes its Name and Value as separate lines. A key added more than
				// once comes back from the indexer as one comma-joined value.
				foreach (var aKey in entry.Details.Keys)
				{
					string aName = Conversions.ToString(aKey);
					
					mStringWriter.WriteLine("\r\n\tDetail - ");
					mStringWriter.WriteLine("\r\n\t\tName: " + aName);
					mStringWriter.WriteLine("\r\n\t\tValue: " + entry.Details[aName]);
				}
			}
			return mStringWriter.ToString();
		}
		/// <summary>
		/// Trims text fields in place and stamps the current time on entries that have no time.
		/// Because it changes the caller's entry, every listener sharing that entry sees the
		/// result.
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

/*
 * Plain data holder for one log entry. Logger fills it, a formatter's TransformEntry edits it in
 * place, and FormatEntry reads it. Every property is a bare getter and setter with no checks.
 */
using System;
using System.Collections.Specialized;
namespace Logger_VS2010
{
	public class LoggerEntry
	{
		/// <summary>
		/// Logger sets this to -1 unless a caller supplies an id.
		/// </summary>
		int mId;
		/// <summary>
		/// Left unset, the value is 0, which matches no named LoggerEntryType value.
		/// </summary>
		LoggerEntryType mType;
		/// <summary>
		/// The formatters read DateTime.MinValue, the default, as no time set.
		/// </summary>
		DateTime mTime;
		string mMessage;
		string mDomainId;
		string mDomainName;
		/// <summary>
		/// Thread id as text; Logger stores the managed thread id here.
		/// </summary>
		string mThreadId;
		string mThreadName;
		string mSourceMethod;
		/// <summary>
		/// May be null, in which case no detail lines are written. A null value inside it is kept.
		/// </summary>
		NameValueCollection mDetails;

		public int Id
		{
			get
			{
				
				return mId;
			}
			set
			{
				
				mId = value;
			}
		}
		public LoggerEntryType Type
		{
			get
			{
				
				return mType;
			}
			set
			{
				
				mType = value;
			}
		}
		public DateTime Time
		{
			get
			{
				
				return mTime;
			}
			set
			{
				
				mTime = value;
			}
		}
		public string Message
		{
			get
			{
				
				return mMessage;
			}
			set
			{
				
				mMessage = value;
			}
		}
		public string DomainId
		{
			get
			{
				
				return mDomainId;
			}
			set
			{
				
				mDomainId = value;
			}
		}
		public string DomainName
		{
			get
			{
				
				return mDomainName;
			}
			set
			{
				
				mDomainName = value;
			}
		}
		public string ThreadId
		{
			get
			{
				
				return mThreadId;
			}
			set
			{
				
				mThreadId = value;
			}
		}
		public string ThreadName
		{
			get
			{
				
				return mThreadName;
			}
			set
			{
				
				mThreadName = value;
			}
		}
		public string SourceMethod
		{
			get
			{
				
				return mSourceMethod;
			}
			set
			{
				
				mSourceMethod = value;
			}
		}
		public NameValueCollection Details
		{
			get
			{
				
				return mDetails;
			}
			set
			{
				
				mDetails = value;
			}
		}
	}
}

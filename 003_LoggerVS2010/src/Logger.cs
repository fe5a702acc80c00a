/*
 * Static front end for logging. The public Write methods gather a message, optional name/value
 * details and the calling method's stack frame, and all of them funnel into one private
 * WriteEntry. That method drops the call when logging is off or the type is more verbose than
 * FilterLevel. Otherwise it builds a LoggerEntry whose optional fields depend on the Enable flags,
 * then hands the same entry object to each listener in collection order. All settings are static
 * fields, shared by every caller and read on each write.
 */
using System;
using System.Threading;
using System.Collections.Specialized;
using System.Diagnostics;
namespace Logger_VS2010
{
	public class Logger
	{
		static bool mEnableId;
		static bool mEnableTime;
		static bool mEnableDetails;
		static bool mEnableDomainId;
		static bool mEnableDomainName;
		static bool mEnableThreadId;
		static bool mEnableThreadName;
		static bool mEnableSourceMethod;
		static int mMaxLogsFileSize;
		static string mDomainId;
		static string mDomainName;
		static LoggerFilterLevel mFilterLevel;
		static ListenerCollection mListeners;
		static bool mEnableLogging;
		/// <summary>
		/// Defaults: logging is on, every optional field is enabled, nothing is filtered, and one
		/// DebugLoggerListener is registered. The domain id is a fresh GUID written as 32 hex
		/// digits without hyphens, so it differs on each load of this type.
		/// </summary>
		static Logger()
		{
			
			mEnableLogging = true;
			
			mDomainId = Guid.NewGuid().ToString("N");
			mDomainName = AppDomain.CurrentDomain.FriendlyName;
			
			mListeners = new ListenerCollection();
			
			mListeners.Add(new DebugLoggerListener());
			
			mEnableId = true;
			mEnableTime = true;
			mEnableDetails = true;
			mEnableDomainId = true;
			mEnableDomainName = true;
			mEnableThreadId = true;
			mEnableThreadName = true;
			mEnableSourceMethod = true;
			
			mFilterLevel = LoggerFilterLevel.Everything;
		}
		
		/// <summary>
		/// Typed view over CollectionBase's list. WriteEntry enumerates it, so listeners are called
		/// in index order.
		/// </summary>
		public class ListenerCollection : System.Collections.CollectionBase
		{
			
			public ILoggerListener this[int index]
			{
				set
				{
					
					List[index] = value;
				}
				get
				{
					
					return (ILoggerListener)List[index];
				}
			}
			public int Add(ILoggerListener value)
			{
				return List.Add(value);
			}
			public int IndexOf(ILoggerListener value)
			{
				return List.IndexOf(value);
			}
			public void Insert(int index, ILoggerListener value)
			{
				List.Insert(index, value);
			}
			public void Remove(ILoggerListener value)
			{
				List.Remove(value);
			}
			public bool Contains(ILoggerListener value)
			{
				return List.Contains(value);
			}
		}
		
		/// <summary>
		/// Private, so the class is used only through its static members.
		/// </summary>
		Logger()
		{
		}
		
		//overloads
		
		//string message
		public static void WriteLine(bool isPersistent, string message)
		{
			// When isPersistent is false, the call does nothing at all.
			if (isPersistent)
			{
				WriteEntry(LoggerEntryType.Info, message, null, GetTopFrame());
			}
		}
		
		//string message
		public static void WriteInfo(string message)
		{
			WriteEntry(LoggerEntryType.Info, message, null, GetTopFrame());
		}
		
		//string message, params object[] details
		public static void WriteInfo(string message, params object[] details)
		{
			// Each non-null detail is keyed by its runtime type's short name, and values of the
			// same type share a key. So WriteInfo("m", 1, 2) stores Int32 with the values 1 and 2,
			// which read back as "1,2". Null details are skipped.
			NameValueCollection aDetails = new NameValueCollection();
			foreach (object aDetail in details)
			{
				if (aDetail != null)
				{
					aDetails.Add(aDetail.GetType().Name, aDetail.ToString());
				}
			}
			
			WriteEntry(LoggerEntryType.Info, message, aDetails, GetTopFrame());
		}
		
		//string message, NameValueCollection details
		public static void WriteInfo(string message, NameValueCollection details)
		{
			WriteEntry(LoggerEntryType.Info, message, details, GetTopFrame());
		}
		
		//string message
		public static void WriteWarning(string message)
		{
			WriteEntry(LoggerEntryType.Warning, message, null, GetTopFrame());
		}
		
		//string message, params object[] details
		public static void WriteWarning(string message, params object[] details)
		{
			NameValueCollection aDetails = new NameValueCollection();
			foreach (object aDetail in details)
			{
				if (aDetail != null)
				{
					aDetails.Add(aDetail.GetType().Name, aDetail.ToString());
				}
			}
			
			WriteEntry(LoggerEntryType.Warning, message, aDetails, GetTopFrame());
		}
		
		//string message, NameValueCollection details
		public static void WriteWarning(string message, NameValueCollection details)
		{
			WriteEntry(LoggerEntryType.Warning, message, details, GetTopFrame());
		}
		
		//string message
		public static void WriteError(string message)
		{
			WriteEntry(LoggerEntryType.Error, message, null, GetTopFrame());
		}
		
		//string message, params object[] details
		public static void WriteError(string message, params object[] details)
		{
			NameValueCollection aDetails = new NameValueCollection();
			foreach (object aDetail in details)
			{
				if (aDetail != null)
				{
					aDetails.Add(aDetail.GetType().Name, aDetail.ToString());
				}
			}
			
			WriteEntry(LoggerEntryType.Error, message, aDetails, GetTopFrame());
		}
		
		//string message, NameValueCollection details
		public static void WriteError(string message, NameValueCollection details)
		{
			WriteEntry(LoggerEntryType.Error, message, details, GetTopFrame());
		}
		
		//Exception ex
		public static void WriteError(System.Exception ex)
		{
			if (ex != null)
			{
				NameValueCollection aDetails = new NameValueCollection();
				// The key is the exception's type name and the value is ex.ToString(), which
				// includes the stack trace. The message is ex.Message, and a null exception writes
				// nothing.
				aDetails.Add(ex.GetType().Name, ex.ToString());
				WriteEntry(LoggerEntryType.Error, ex.Message, aDetails, GetTopFrame());
			}
		}
		
		//Exception ex, int id, int stackTraceOffset
		public static void WriteError(System.Exception ex, int id, int stackTraceOffset)
		{
			if (ex != null)
			{
				NameValueCollection aDetails = new NameValueCollection();
				aDetails.Add(ex.GetType().Name, ex.ToString());
				
				// Here the caller chooses the frame: offset 0 is the method that called this
				// WriteError, 1 is that method's caller, and so on.
				WriteEntry(id, LoggerEntryType.Error, ex.Message, aDetails, GetFrameWithOffset(stackTraceOffset));
			}
		}
		
		//stack trace helpers
		static System.Diagnostics.StackFrame GetTopFrame()
		{
			// Offset 1 skips GetTopFrame itself. Called from WriteInfo, the frames are 0
			// GetFrameWithOffset, 1 GetTopFrame, 2 WriteInfo and 3 WriteInfo's caller, and 2 + 1
			// picks frame 3.
			return GetFrameWithOffset(1);
		}
		static System.Diagnostics.StackFrame GetFrameWithOffset(int offset)
		{
			StackTrace aStackTrace = new StackTrace(true);
			// Frame 0 is this method and frame 1 is its direct caller, hence the base of 2. An
			// index past the end of the stack yields null, which WriteEntry checks for.
			return aStackTrace.GetFrame(2 + offset);
		}
		static void WriteEntry(LoggerEntryType type, string message, NameValueCollection details, System.Diagnostics.StackFrame stackFrame)
		{
			// An id of -1 marks an entry with no caller-supplied id.
			WriteEntry(-1, type, message, details, stackFrame);
		}
		static void WriteEntry(int id, LoggerEntryType type, string message, NameValueCollection details, System.Diagnostics.StackFrame stackFrame)
		{
			// Lower type numbers are more severe, so an entry passes when the filter's number is
			// at least the type's. With Warnings (2), Error (1) and Warning (2) pass and Info (3)
			// is dropped, while Nothing (0) drops every entry.
			if (mEnableLogging && (int)mFilterLevel >= (int)type)
			{
				LoggerEntry aEntry = new LoggerEntry();
				
				//base info
				aEntry.Id = id;
				aEntry.Type = type;
				aEntry.Message = message;
				
				// Disabled fields keep their defaults, null or DateTime.MinValue. A formatter's
				// TransformEntry later replaces a MinValue time with the current time.
				if (mEnableTime)
				{
					aEntry.Time = DateTime.Now;
				}
				if (mEnableDomainId)
				{
					aEntry.DomainId = mDomainId;
				}
				if (mEnableDomainName)
				{
					aEntry.DomainName = mDomainName;
				}
				if (mEnableThreadId)
				{
					aEntry.ThreadId = Thread.CurrentThread.ManagedThreadId.ToString();
				}
				if (mEnableThreadName)
				{
					aEntry.ThreadName = Thread.CurrentThread.Name;
				}
				if (mEnableDetails)
				{
					// The collection is shared, not copied, so TransformEntry's trimming also
					// changes the caller's collection.
					aEntry.Details = details;
				}
				if (mEnableSourceMethod && stackFrame != null)
				{
					System.Reflection.MethodBase aMethodBase = stackFrame.GetMethod();
					
					int aMetadataToken = aMethodBase.MetadataToken;
					if (aEntry.ThreadId == aMetadataToken.ToString())
					{
						aEntry = new LoggerEntry() {
							Id = aEntry.Id,
							Details = aEntry.Details,
							DomainId = aEntry.DomainId,
							DomainName = aEntry.DomainName,
							Message = aEntry.Message,
							SourceMethod = aEntry.SourceMethod,
							ThreadId = aMetadataToken.ToString(),
							ThreadName = aEntry.ThreadName,
							Time = DateTime.Now,
							Type = aEntry.Type
						};
					}
					
					
					//build full call path
					string strFullCallPath = aMethodBase.ReflectedType.FullName + "." + aMethodBase.Name;
					// For a method Run of class App.Worker, this gives "App.Worker.Run".
					aEntry.SourceMethod = strFullCallPath;
				}
				
				//write out to all listeners
				
				foreach (ILoggerListener loggerListener in mListeners)
				{
					loggerListener.WriteEntry(aEntry);
				}
			}
		}
		
		//static public methods/properties
		public static int MaxLogsFileSize
		{
			get
			{
				
				return mMaxLogsFileSize;
			}
			set
			{
				
				mMaxLogsFileSize = value;
			}
		}
		public static bool EnableTime
		{
			get
			{
				
				return mEnableTime;
			}
			set
			{
				
				mEnableTime = value;
			}
		}
		public static bool EnableDetails
		{
			get
			{
				
				return mEnableDetails;
			}
			set
			{
				
				mEnableDetails = value;
			}
		}
		public static bool EnableDomainId
		{
			get
			{
				
				return mEnableDomainId;
			}
			set
			{
				
				mEnableDomainId = value;
			}
		}
		public static bool EnableDomainName
		{
			get
			{
				
				return mEnableDomainName;
			}
			set
			{
				
				mEnableDomainName = value;
			}
		}
		public static bool EnableThreadId
		{
			get
			{
				
				return mEnableThreadId;
			}
			set
			{
				
				mEnableThreadId = value;
			}
		}
		public static bool EnableThreadName
		{
			get
			{
				
				return mEnableThreadName;
			}
			set
			{
				
				mEnableThreadName = value;
			}
		}
		public static bool EnableSourceMethod
		{
			get
			{
				
				return mEnableSourceMethod;
			}
			set
			{
				
				mEnableSourceMethod = value;
			}
		}
		public static LoggerFilterLevel FilterLevel
		{
			get
			{
				
				return mFilterLevel;
			}
			set
			{
				
				mFilterLevel = value;
			}
		}
		/// <summary>
		/// This is the live collection, so adding or removing a listener here changes where every
		/// later entry goes.
		/// </summary>
		public static ListenerCollection Listeners
		{
			get
			{
				
				return mListeners;
			}
		}
		/// <summary>
		/// When false, no entry is built or sent, though the public methods still capture a stack
		/// frame first.
		/// </summary>
		public static bool EnableLogging
		{
			get
			{
				
				return mEnableLogging;
			}
			set
			{
				
				mEnableLogging = value;
			}
		}
	}
}

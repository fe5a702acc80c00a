/*
 * Appends each entry to one file that is kept as a single formatted document, with the prologue
 * first and the epilogue last. A named mutex built from the path serializes writers, across
 * processes as well. Each write rereads the file, cuts off the epilogue, adds the entry and the
 * epilogue, and rewrites the file. Entries are formatted without TransformEntry, so fields go out
 * as they arrive.
 */
using System;
using System.Text;
using System.Threading;
using System.Diagnostics;
using Logger_VS2010.My;
using System.Security.Permissions;
namespace Logger_VS2010
{
	public class FileLoggerListener : ILoggerListener
	{
		const int MutexTimeout = 5000;
		Mutex mMutex;
		string mOutputPathname;
		ILoggerFormatter mFormatter;
		int mMaximumFileSize;
		/// <summary>
		/// The default path is the main module's full file name plus ".xlog".
		/// </summary>
		public FileLoggerListener(int maxFileSize = 0) : this(Process.GetCurrentProcess().MainModule.FileName + ".xlog", maxFileSize)
		{
		}
		public FileLoggerListener(string outputPathname, int maxFileSize)
		{
			
			mFormatter = new XmlLoggerFormatter();
			mMaximumFileSize = 0;
			
			if (outputPathname == null)
			{
				
				throw new System.ArgumentNullException("outputPathname");
			}
			
			mMaximumFileSize = maxFileSize;
			
			mOutputPathname = outputPathname;
			// The characters ':', '/' and '\' become '|', so C:\logs\a.xlog gives the mutex name
			// C||logs|a.xlog, and other processes using the same path open the same mutex.
			StringBuilder aMutexName = new StringBuilder(outputPathname);
			aMutexName.Replace(':', '|');
			aMutexName.Replace('/', '|');
			aMutexName.Replace('\\', '|');
			
			mMutex = new Mutex(false, aMutexName.ToString());
		}
		[FileIOPermission(SecurityAction.Assert, Unrestricted = true)]
		public void WriteEntry(LoggerEntry entry)
		{
			if (entry == null)
			{
				throw new System.ArgumentNullException("entry");
			}
			
			// If the mutex is not acquired within MutexTimeout milliseconds, the entry is dropped
			// without a trace.
			if (mMutex.WaitOne(MutexTimeout, true))
			{
				try
				{
					
					//ensure serialized access to instance
					string aPrologue = mFormatter.GetPrologue();
					string aEpilogue = mFormatter.GetEpilogue();
					
					// A new file starts as prologue and epilogue; each entry goes in before the
					// epilogue, so the file stays one document (one XML root).
					string aText = System.IO.File.Exists(this.OutputPathname) ? My.MyProject.Computer.FileSystem.ReadAllText(this.OutputPathname) : aPrologue + aEpilogue;
					// For a new file, cutting the epilogue's length from prologue plus epilogue
					// leaves the prologue, and the entry and epilogue then follow it. The cut
					// assumes the text ends with this formatter's epilogue.
					My.MyProject.Computer.FileSystem.WriteAllText(this.OutputPathname, aText.Substring(0, aText.Length - aEpilogue.Length) + mFormatter.FormatEntry(entry) + aEpilogue, false);
				}
				catch (Exception ex)
				{
					Trace.WriteLine(ex.ToString());
				}
				
				mMutex.ReleaseMutex();
			}
		}
		public int MaximumFileSize
		{
			get
			{
				
				return mMaximumFileSize;
			}
			set
			{
				
				mMaximumFileSize = value;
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
		public string OutputPathname
		{
			get
			{
				
				return mOutputPathname;
			}
		}
	}
}

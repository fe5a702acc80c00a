using System;
using System.Collections;
using System.Collections.Specialized;
using System.Configuration;
using System.Data;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Web;
using System.Web.UI;
using XLoggerWrapperLogDataBase;
using Logger_VS2010;

public class XLoggerMethods
{
    private static string mDesktopCurrentFileName;
    private static string mDesktopCurrentFileNameSession;
    // Held while the listeners are rebuilt, while an entry is written, and while an incident is
    // numbered and written, so concurrent requests neither rebuild the list twice nor share an id.
    private static readonly object mLock = new object();
    public XLoggerMethods()
    {
    }

    // Initialize the Logger
    public static void InitializeLogger()
    {
        // Listeners are rebuilt on first use and whenever the date passes midnight, which rolls
        // logging over to a new daily file such as 2024-05-01.xlog.
        lock (mLock)
        if (Logger_VS2010.Logger.Listeners.Count == 0 || DayChanged)
        {
            try
            {
                // The file name must be set before CurrentLogFilePath is read below, since that
                // path is built from it.
                CurrentFileName = DateTime.Now.ToString("yyyy-MM-dd") + ".xlog";
                // Clear previously registered listeners
                Logger_VS2010.Logger.Listeners.Clear();

                // Enables/disables logging
                Logger_VS2010.Logger.EnableLogging = EnableLogging;

                // Enables/disables Source Method logging
                Logger_VS2010.Logger.EnableSourceMethod = true;

                // Enables/disables Details logging
                Logger_VS2010.Logger.EnableDetails = true;

                // Enables/disables Domain Id logging
                Logger_VS2010.Logger.EnableDomainId = true;

                if (!Directory.Exists(Path.GetDirectoryName(CurrentLogFilePath)))
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(CurrentLogFilePath));
                }

                // Register a file listener
                Logger_VS2010.Logger.Listeners.Add(new FileLoggerListener(CurrentLogFilePath, MaxLogsFileSize));
                // Register debugger listener
                Logger_VS2010.Logger.Listeners.Add(new DebugLoggerListener());

            }
            catch (Exception ex)
            {
                // Failures here are written to the Windows event log under the "xlogger" source,
                // because the file log itself may be what failed.
                EventLog.WriteEntry("xlogger", ex.Message);
            }
        }
    }
  
    /// <summary>
    /// Returns the next incident number: 1 when no log file exists, the largest Id in the newest
    /// file plus 1 otherwise (entries that are no incidents carry 0 or -1), and -1 on any failure,
    /// including a file with no entries.
    /// </summary>
    public static int GetLastId()
    {
        try
        {
            string CurrentLogFile = GetLastFile();
            System.Data.DataView nodeView = new System.Data.DataView();
            LoggerDatabase db = new LoggerDatabase();
            db.Locale = new System.Globalization.CultureInfo("en-US");
            nodeView.Table = db.Entry;
            if (!File.Exists(CurrentLogFile))
                return 1;
            db.ReadXml(CurrentLogFile);
            DataRowView last = null;
            foreach (DataRowView r in nodeView)
            {
                if (last == null || (int)r.Row["Id"] > (int)last.Row["Id"])
                    last = r;
            }
            return (int)last.Row["Id"] + 1;
        }
        catch { }
        return -1;
    }

    public static string GetLastFile()
    {
        // The last file by name is the newest, since the names are yyyy-MM-dd; GetFiles may
        // return them in any order (it does on Linux).
        DirectoryInfo dir = new DirectoryInfo(CurrentLogDirectoryPath);
        FileInfo[] info = dir.GetFiles("*.xlog").OrderBy(f => f.Name, StringComparer.Ordinal).ToArray();
        string filename = "";
        foreach (FileInfo f in info)
        {
            filename = f.Name;
        }
        // With no .xlog files the name stays empty and this returns just the directory path, which
        // File.Exists then reports as missing.
        return Path.Combine(CurrentLogDirectoryPath, filename);
    }
    public static Stack GetAllLogs()
    {
        Stack lst = new Stack();
        DirectoryInfo dir = new DirectoryInfo(CurrentLogDirectoryPath);
        foreach (FileInfo f in dir.GetFiles("*.xlog").OrderBy(f => f.Name, StringComparer.Ordinal))
        {
            lst.Push(f.Name);
        }
        return lst;
    }
    public static Stack GetAllFiles()
    {
        Stack lst = new Stack();
        DirectoryInfo dir = new DirectoryInfo(CurrentLogDirectoryPath);
        foreach (FileInfo f in dir.GetFiles("*.xlog").OrderBy(f => f.Name, StringComparer.Ordinal))
        {
            lst.Push(Path.Combine(CurrentLogDirectoryPath, f.Name));
        }
        return lst;
    }
  
    public static String AppSettings(string key, bool allowEmptyStrings)
    {
        string value = ConfigurationManager.AppSettings[key];

        // Missing keys always become empty; an empty value is kept only when allowEmptyStrings is
        // true.
        if (value == null || (!allowEmptyStrings && value.Length == 0))
        {
            return string.Empty;
        }
        return value;
    }

    #region *** Properties ***

    /// <summary>
    /// Prefix for every per-environment key, e.g. "Prod" reads "ProdLogsFolder"; when unset the
    /// plain key names such as "LogsFolder" are read.
    /// </summary>
    public static string DeploymentEnvironment
    {
        get
        {
            return AppSettings("DeploymentEnvironment", false);
        }
    }

    /// <summary>
    /// Gets the current log file path.
    /// </summary>
    /// <value>The current log file path.</value>
    public static string CurrentLogFilePath
    {
        get
        {
            return Path.Combine(CurrentLogDirectoryPath, CurrentFileName);
        }
    }

    /// <summary>
    /// Gets the current log directory path.
    /// </summary>
    /// <value>The current log directory path.</value>
    public static string CurrentLogDirectoryPath
    {
        get
        {
            try
            {
                // Get the path from the config file
                string path = AppSettings(DeploymentEnvironment + "LogsFolder", false);

                if (string.IsNullOrEmpty(path))
                {
                    path = Path.Combine(Path.GetTempPath(), "LogsFolder");
                }

                // A leading % means a path relative to the user's application data folder:
                // "%\MyApp\Logs" becomes that folder followed by "\MyApp\Logs".
                if (path.StartsWith("%"))
                {
                    path = path.Remove(0, 1);
                    path = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + path;
                }

                // A leading ~ is only resolved inside a web request; in a desktop host the path is
                // left as written.
                if (path.StartsWith("~"))
                {
                    if (HttpContext.Current != null)
                        if (HttpContext.Current.Server != null)
                            path = HttpContext.Current.Server.MapPath(path);
                }

                // Make sure the path exists
                if (!Directory.Exists(path))
                {
                    Directory.CreateDirectory(path);
                }

                return path;

            }
            catch
            {
            }
            // Any failure, such as an invalid path or denied directory creation, falls back to a
            // folder under the temp path; this fallback folder is not created here.
            return Path.Combine(Path.GetTempPath(), "LogsFolder");
        }
    }

    /// <summary>
    /// Gets a value indicating whether logging messages are verbose.
    /// </summary>
    public static bool VerboseMode
    {
        get
        {
            string verboseMode = AppSettings(DeploymentEnvironment + "Verbose", false);
            if (string.IsNullOrEmpty(verboseMode))
            {
                verboseMode = "False";
            }

            bool isVerbose = false;
            if (!Boolean.TryParse(verboseMode, out isVerbose))
            {
                isVerbose = false;
            }

            return isVerbose;
        }
    }

    /// <summary>
    /// Zero is returned when the setting is missing or not an integer.
    /// </summary>
    public static int MaxLogsFileSize
    {
        get
        {
            string maxLogFileSize = AppSettings(DeploymentEnvironment + "MaxLogsFileSize", false);
            if (string.IsNullOrEmpty(maxLogFileSize))
            {
                maxLogFileSize = "0";
            }

            int maxSize = 0;
            if (!int.TryParse(maxLogFileSize, out maxSize))
            {
                maxSize = 0;
            }

            return maxSize;
        }
    }

    public static string CurrentFileName
    {
        get
        {
            // Outside a web request the name lives in a static field, shared by the whole process.
            if (HttpContext.Current == null || HttpContext.Current.Application == null)
                return DesktopCurrentFileName;
            // Stored in application state so every request in the web app writes to the same daily
            // file.
            object o = HttpContext.Current.Application["CurrentFileName"];
            if (o != null)
                return (string)o;
            else
                return "";

        }
        set
        {
            if (HttpContext.Current == null || HttpContext.Current.Application == null)
            {
                DesktopCurrentFileName = value;
                return;
            }
            HttpContext.Current.Application["CurrentFileName"] = value;
        }
    }
    public static string CurrentFileNameSession
    {
        get
        {
            // A request without session state, like a desktop host, keeps the name in a static field.
            if (HttpContext.Current == null || HttpContext.Current.Session == null)
                return DesktopCurrentFileNameSession;
            object o = HttpContext.Current.Session["CurrentFileName"];
            if (o != null)
                return (string)o;
            else
                return "";

        }
        set
        {
            if (HttpContext.Current == null || HttpContext.Current.Session == null)
            {
                DesktopCurrentFileNameSession = value;
                return;
            }
            HttpContext.Current.Session["CurrentFileName"] = value;
        }
    }

    /// <summary>
    /// Gets a value indicating whether logging is enabled.
    /// </summary>
    public static bool EnableLogging
    {
        get
        {
            string enableLogging = AppSettings(DeploymentEnvironment + "EnableLogging", false);
            if (string.IsNullOrEmpty(enableLogging))
            {
                // Logging defaults to on, and an unparsable value also counts as on.
                enableLogging = "True";
            }

            bool isEnabled = true;
            if (!Boolean.TryParse(enableLogging, out isEnabled))
            {
                isEnabled = true;
            }

            return isEnabled;
        }
    }

    public static bool DayChanged
    {
        get
        {
            return CurrentFileName != DateTime.Now.ToString("yyyy-MM-dd") + ".xlog";
        }
    }

    /// <summary>
    /// Gets or sets  desktop's current File name
    /// </summary>
    public static string DesktopCurrentFileName
    {
        get
        {
            return mDesktopCurrentFileName;
        }
        set
        {
            mDesktopCurrentFileName = value;
        }
    }
    /// <summary>
    /// Gets or sets  desktop's current File name
    /// </summary>
    public static string DesktopCurrentFileNameSession
    {
        get
        {
            return mDesktopCurrentFileNameSession;
        }
        set
        {
            mDesktopCurrentFileNameSession = value;
        }
    }

    
    #endregion

    #region *** XLogger Methods ***
    public static void WriteInfo(string message)
    {
        // Info and warning messages are written only in verbose mode; errors are always written.
        if (!VerboseMode)
            return;
        InitializeLogger();
        try
        {
            lock (mLock) Logger_VS2010.Logger.WriteInfo(message);
        }
        catch { }
    }

    /// <summary>
    /// Writes a message and its details in the log with the information type
    /// </summary>
    /// <param name="message">The information message</param>
    /// <param name="details">The message details</param>
    public static void WriteInfo(string message, object[] details)
    {
        if (!VerboseMode)
            return;
        InitializeLogger();
        try
        {
            lock (mLock) Logger_VS2010.Logger.WriteInfo(message, details);
        }
        catch { }
    }

    /// <summary>
    /// Writes a message and its details in the log with the information type
    /// </summary>
    /// <param name="message">The information message</param>
    /// <param name="details">Key-value pairs holding the message details</param>
    public static void WriteInfo(string message, NameValueCollection details)
    {
        if (!VerboseMode)
            return;
        InitializeLogger();
        try
        {
            lock (mLock) Logger_VS2010.Logger.WriteInfo(message, details);
        }
        catch { }
    }


    /// <summary>
    /// Writes a message in the log with the warning type
    /// </summary>
    /// <param name="message">The warning message</param>
    public static void WriteWarning(string message)
    {
        if (!VerboseMode)
            return;
        InitializeLogger();
        try
        {
            lock (mLock) Logger_VS2010.Logger.WriteWarning(message);
        }
        catch { }
    }

    /// <summary>
    /// Writes a message and its details in the log with the warning type
    /// </summary>
    /// <param name="message">The warning message</param>
    /// <param name="details">The message details</param>
    public static void WriteWarning(string message, object[] details)
    {
        if (!VerboseMode)
            return;
        InitializeLogger();
        try
        {
            lock (mLock) Logger_VS2010.Logger.WriteWarning(message, details);
        }
        catch { }
    }

    /// <summary>
    /// Writes a message and its details in the log with the warning type
    /// </summary>
    /// <param name="message">The warning message</param>
    /// <param name="details">Key-value pairs holding the message details</param>
    public static void WriteWarning(string message, NameValueCollection details)
    {
        if (!VerboseMode)
            return;
        InitializeLogger();
        try
        {
            lock (mLock) Logger_VS2010.Logger.WriteWarning(message, details);
        }
        catch { }
    }


    /// <summary>
    /// Writes a message in the log with the error type
    /// </summary>
    /// <param name="message">The error message</param>
    public static void WriteError(string message)
    {

        InitializeLogger();
        try
        {
            lock (mLock) Logger_VS2010.Logger.WriteError(message);
        }
        catch { }
    }

    /// <summary>
    /// Writes a message and its details in the log with the error type
    /// </summary>
    /// <param name="message">The message to log.</param>
    /// <param name="details">The message details</param>
    public static void WriteError(string message, object[] details)
    {
        InitializeLogger();
        try
        {
            lock (mLock) Logger_VS2010.Logger.WriteError(message, details);
        }
        catch { }
    }

    /// <summary>
    /// Writes a message and its details in the log with the error type
    /// </summary>
    /// <param name="message">The message to log.</param>
    /// <param name="details">Key-value pairs holding the message details</param>
    public static void WriteError(string message, NameValueCollection details)
    {
        InitializeLogger();
        try
        {
            lock (mLock) Logger_VS2010.Logger.WriteError(message, details);
        }
        catch { }
    }


    /// <summary>
    /// Writes an exception in the log
    /// </summary>
    /// <param name="ex">The exception to log</param>
    public static void WriteError(Exception ex, Page page, bool redirectToIncidentPage)
    {
        try
        {
            // A ThreadAbortException comes from Response.Redirect and Response.End in ASP.NET, so
            // it is not an incident and is not logged.
            if (ex.GetType() == typeof(System.Threading.ThreadAbortException))
            {
                return;
            }
            // The number is read before logging so the same value is stored with the entry and
            // passed to the error page, where OpenLogError can find it; the lock keeps another
            // request from reading the same number before this entry is written.
            int id;
            lock (mLock)
            {
                id = XLoggerMethods.GetLastId();
                InitializeLogger();
                Logger.WriteError(ex, id, LoggerDomain.WEB);
            }
            if (redirectToIncidentPage && page != null)
            {
                // Redirect throws ThreadAbortException to end the request; the empty catch below
                // swallows it.
                HttpContext.Current.Response.Redirect(page.ResolveUrl("~/Pages/ErrorPage.aspx?id=" + id));
            }
        }
        catch { }
    }
    /// <summary>
    /// Writes an exception in the log
    /// </summary>
    /// <param name="ex">The exception to log</param>
    public static void WriteError(Exception ex, bool throwError)
    {
        try
        {
            if (ex.GetType() == typeof(System.Threading.ThreadAbortException))
            {
                return;
            }
            // Entries logged through this overload always carry Id 0, so OpenLogError cannot
            // retrieve them by number.
            InitializeLogger();
            lock (mLock) Logger.WriteError(ex, 0, LoggerDomain.WEB);
        }

        catch (Exception ex1)
        {
            EventLog.WriteEntry("xlogger", ex1.Message);
        }
        if (throwError)
            System.Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex).Throw();

    }
    #endregion
}

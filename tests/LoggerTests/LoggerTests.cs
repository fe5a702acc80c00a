/*
 * Checks that Logger passes each entry to every registered listener and that FilterLevel and
 * EnableLogging drop the entries they should. xUnit builds one instance per test, and each
 * instance gets its own temp folder. The constructor registers two file listeners (XML by default
 * and text), an event log listener and a debug listener. Dispose clears the listeners, restores
 * logging to Everything and enabled, and deletes the folder. Messages reads an XML log back
 * through LoggerDatabase so the tests can compare its messages.
 */
using System;
using System.Collections.Specialized;
using System.IO;
using System.Linq;
using Logger_VS2010;
using Xunit;
using XLoggerWrapperLogDataBase;

namespace LoggerTests
{
    /// <summary>
    /// Logger's listeners and switches are static: the tests of this class run one after another.
    /// </summary>
    public class LoggerTests : IDisposable
    {
        /// <summary>
        /// The "N" format gives 32 hex digits with no dashes, so each test's folder name is unique.
        /// </summary>
        readonly string dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"));

        public LoggerTests()
        {
            Directory.CreateDirectory(dir);
            // Clearing first drops listeners left behind by an earlier test.
            Logger.Listeners.Clear();
            // No Formatter is set, and the tests expect this file to parse as LoggerDatabase XML.
            Logger.Listeners.Add(new FileLoggerListener(Path.Combine(dir, "log.xlog"), 0));
            Logger.Listeners.Add(new FileLoggerListener(Path.Combine(dir, "log.txt"), 0) { Formatter = new TextLoggerFormatter() });
            // Mono's event log writes its entries as files under this folder.
            Environment.SetEnvironmentVariable("MONO_EVENTLOG_TYPE", "local:" + Path.Combine(dir, "events"));
            Logger.Listeners.Add(new EventLogLoggerListener("LoggerTests"));
            Logger.Listeners.Add(new DebugLoggerListener { Formatter = new TextLoggerFormatter() });
        }

        public void Dispose()
        {
            Logger.Listeners.Clear();
            Logger.FilterLevel = LoggerFilterLevel.Everything;
            Logger.EnableLogging = true;
            // A recursive delete also removes the events folder the event log wrote into.
            Directory.Delete(dir, true);
        }

        /// <summary>The messages of a log file, read as LoggerDatabase; none when there is no file.</summary>
        internal static string[] Messages(string file)
        {
            LoggerDatabase db = new LoggerDatabase();
            // With no file, the empty DataSet yields an empty array, which the cases that log
            // nothing rely on.
            if (File.Exists(file))
                db.ReadXml(file);
            return db.Entry.Rows.Cast<LoggerDatabase.EntryRow>().Select(r => r.Message).ToArray();
        }

        [Fact]
        public void AnEntryReachesEveryListenerThroughItsFormatter()
        {
            Logger.WriteInfo("first", 42);
            Logger.WriteWarning("second");
            // The detail's value is null, and the entry is still expected to reach every file.
            Logger.WriteError("third", new NameValueCollection { { "empty", null } });

            Assert.Equal(new[] { "first", "second", "third" }, Messages(Path.Combine(dir, "log.xlog")));
            string text = File.ReadAllText(Path.Combine(dir, "log.txt"));
            Assert.StartsWith("Log Start", text);
            Assert.Contains("Message: first", text);
            // The int detail is expected in the text file under its type name Int32, with value
            // 42.
            Assert.Contains("Name: Int32", text);
            Assert.Contains("Value: 42", text);
            Assert.Contains("Message: second", text);
            Assert.Contains("Message: third", text);
            Assert.EndsWith("Log End", text);
            // Only the warning and the error are looked for among the event log's files.
            Assert.Contains(Directory.GetFiles(Path.Combine(dir, "events"), "*", SearchOption.AllDirectories), f => File.ReadAllText(f).Contains("<Message>second</Message>"));
            Assert.Contains(Directory.GetFiles(Path.Combine(dir, "events"), "*", SearchOption.AllDirectories), f => File.ReadAllText(f).Contains("<Message>third</Message>"));
        }

        /// <summary>
        /// Errors keeps only the error, and Warnings keeps the warning and the error in write
        /// order. Nothing, or disabled logging, leaves no entries, so Messages returns an empty
        /// array.
        /// </summary>
        [Theory]
        [InlineData(LoggerFilterLevel.Errors, true, new[] { "error" })]
        [InlineData(LoggerFilterLevel.Warnings, true, new[] { "warning", "error" })]
        [InlineData(LoggerFilterLevel.Nothing, true, new string[0])]
        [InlineData(LoggerFilterLevel.Everything, false, new string[0])]
        public void FilterLevelAndEnableLoggingDropWhatTheyShould(LoggerFilterLevel level, bool enabled, string[] expected)
        {
            Logger.FilterLevel = level;
            Logger.EnableLogging = enabled;

            Logger.WriteInfo("info");
            Logger.WriteWarning("warning");
            Logger.WriteError("error");

            Assert.Equal(expected, Messages(Path.Combine(dir, "log.xlog")));
        }
    }
}

/*
 * Tests XLoggerMethods and XLoggerViewer. Each test runs its logging in a fresh AppDomain through
 * Run, whose config points LogsFolder at this test's folder and sets Verbose. The new domain
 * passes values back with SetData, and Run reads them with GetData. The test then reads today's
 * log file from the host domain. The lambdas passed to Run use only static members and their own
 * locals, so nothing of the test instance has to cross into the new domain. The tests cover
 * verbose filtering, rethrowing, incident numbering, OpenLogError lookups, the session file name
 * outside a session, concurrent first use, and OpenFile sorting.
 */
using System;
using System.Collections;
using System.IO;
using System.Linq;
using System.Threading;
using System.Web;
using Xunit;
using XLoggerWrapperLogDataBase;

namespace LoggerTests
{
    public class XLoggerTests : IDisposable
    {
        readonly string dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"));

        string LogFile
        {
            // The day's log is expected to be named after the local date in yyyy-MM-dd form.
            get { return Path.Combine(dir, DateTime.Now.ToString("yyyy-MM-dd") + ".xlog"); }
        }

        public void Dispose()
        {
            Directory.Delete(dir, true);
        }

        /// <summary>
        /// Runs action in a new AppDomain whose config file holds LogsFolder (this test's folder)
        /// and Verbose: ConfigurationManager reads appSettings once per domain, and a new domain
        /// also starts Logger and XLoggerMethods afresh. Returns what action left as "result".
        /// </summary>
        object Run(CrossAppDomainDelegate action, string verbose)
        {
            Directory.CreateDirectory(dir);
            string config = Path.Combine(dir, "test.config");
            File.WriteAllText(config, "<configuration><appSettings><add key=\"LogsFolder\" value=\"" + dir
                + "\" /><add key=\"Verbose\" value=\"" + verbose + "\" /></appSettings></configuration>");
            // Keeping the current ApplicationBase lets the new domain load the same test and
            // library assemblies.
            AppDomainSetup setup = new AppDomainSetup { ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, ConfigurationFile = config };
            AppDomain domain = AppDomain.CreateDomain("XLoggerTests", null, setup);
            try
            {
                domain.DoCallBack(action);
                // The data must be read before Unload discards the domain; the values passed back
                // here are strings, ints and object arrays of them.
                return domain.GetData("result");
            }
            finally
            {
                // The domain is unloaded even when the action throws, so each Run starts with
                // fresh static state.
                AppDomain.Unload(domain);
            }
        }

        /// <summary>
        /// The incidents are written out of alphabetical order (b, a, c) and are expected to get
        /// Ids 1, 2 and 3, so sorting by Message and sorting by Id give different orders.
        /// </summary>
        static void WriteIncidents()
        {
            foreach (string message in new[] { "b", "a", "c" })
                XLoggerMethods.WriteError(new Exception(message), null, false);
        }

        [Theory]
        [InlineData("False", new[] { "error", "rethrown" })]
        [InlineData("True", new[] { "info", "warning", "error", "rethrown" })]
        public void WritesTheDaysFileInItsFolder_InfoAndWarningsOnlyInVerboseMode(string verbose, string[] expected)
        {
            object rethrown = Run(() =>
            {
                XLoggerMethods.WriteInfo("info");
                XLoggerMethods.WriteWarning("warning");
                XLoggerMethods.WriteError("error");
                try
                {
                    // Passing true is expected to log the exception and then rethrow it; the catch
                    // sends its message back, and "rethrown" must also be in the file.
                    XLoggerMethods.WriteError(new Exception("rethrown"), true);
                }
                catch (Exception ex)
                {
                    AppDomain.CurrentDomain.SetData("result", ex.Message);
                }
            }, verbose);

            Assert.Equal(expected, LoggerTests.Messages(LogFile));
            Assert.Equal("rethrown", rethrown);
        }

        [Fact]
        public void WriteErrorNumbersIncidents_OpenLogErrorFindsOne()
        {
            // The expected Ids trace through as follows: b, a and c get 1, 2 and 3, d is no
            // incident and gets 0, and e continues at 4.
            object[] result = (object[])Run(() =>
            {
                // Earlier days' files, which the folder may list after today's.
                for (int day = 1; day <= 20; day++)
                    File.WriteAllText(Path.Combine(XLoggerMethods.CurrentLogDirectoryPath, "2000-01-" + day.ToString("00") + ".xlog"),
                        "<LoggerDatabase xmlns=\"http://tempuri.org/LoggerDatabase.xsd\"><Entry><Id>0</Id><Message>old</Message></Entry></LoggerDatabase>");
                WriteIncidents();
                // An error that is no incident (Id 0) does not restart the numbers.
                XLoggerMethods.WriteError(new Exception("d"), false);
                XLoggerMethods.WriteError(new Exception("e"), null, false);
                SortedList found = XLoggerViewer.OpenLogError(2);
                // No incident 7 exists, so the list is expected to be empty, giving Count 0.
                SortedList none = XLoggerViewer.OpenLogError(7);
                // Once a file that is not XML sits in the folder, the same lookup of incident 2 is
                // expected to return null.
                File.WriteAllText(Path.Combine(XLoggerMethods.CurrentLogDirectoryPath, "zz.xlog"), "not xml");
                object[] seen = { ((LoggerDatabase.EntryRow)found.GetKey(0)).Message, none.Count, XLoggerViewer.OpenLogError(2) == null, null };
                // In a request without session state, such as a static file's, the file found is
                // kept as outside a request.
                HttpContext.Current = new HttpContext(new HttpRequest("", "http://localhost/", ""), new HttpResponse(TextWriter.Null));
                XLoggerMethods.CurrentFileNameSession = "a.xlog";
                seen[3] = XLoggerMethods.CurrentFileNameSession;
                AppDomain.CurrentDomain.SetData("result", seen);
            }, "False");

            LoggerDatabase db = new LoggerDatabase();
            db.ReadXml(LogFile);
            Assert.Equal(new[] { 1, 2, 3, 0, 4 }, db.Entry.Rows.Cast<LoggerDatabase.EntryRow>().Select(r => r.Id));
            Assert.Equal(new object[] { "a", 0, true, "a.xlog" }, result);
        }

        [Fact]
        public void ErrorsWrittenAtOnceOnFirstUse_EachReachTheFileOnce()
        {
            object listeners = Run(() =>
            {
                // The Barrier releases all eight threads together so their first calls to
                // XLoggerMethods overlap. The test expects two listeners in the end and each
                // message exactly once in the file.
                Barrier start = new Barrier(8);
                Thread[] threads = Enumerable.Range(0, 8).Select(i => new Thread(() =>
                {
                    start.SignalAndWait();
                    XLoggerMethods.WriteError("e" + i);
                })).ToArray();
                foreach (Thread thread in threads)
                    thread.Start();
                foreach (Thread thread in threads)
                    thread.Join();
                AppDomain.CurrentDomain.SetData("result", Logger_VS2010.Logger.Listeners.Count);
            }, "False");

            Assert.Equal(2, listeners);
            // Sorting is needed because the threads' write order is not fixed.
            Assert.Equal(Enumerable.Range(0, 8).Select(i => "e" + i), LoggerTests.Messages(LogFile).OrderBy(m => m));
        }

        [Fact]
        public void OpenFileSortsByTheColumnAndOrderAsked_MissingFileGivesNull()
        {
            Run(() =>
            {
                WriteIncidents();
                XLoggerMethods.WriteError("plain");
            }, "False");

            // Each entry, marked + when its detail is its own exception.
            Func<EnumErrorsColumns, EnumSortOrder, string> open = (column, order) => string.Join(" ", XLoggerViewer.OpenFile(LogFile, column, order).Cast<DictionaryEntry>().Select(e =>
            {
                LoggerDatabase.EntryRow row = (LoggerDatabase.EntryRow)e.Key;
                // A "+" marks a detail whose Value holds "Exception: " followed by the entry's
                // message, and a "?" marks any other detail. An entry with no detail gets no mark,
                // as "plain" does with Id -1.
                return row.Id + row.Message + (e.Value == null ? "" : ((System.Data.DataRow)e.Value)["Value"].ToString().Contains("Exception: " + row.Message) ? "+" : "?");
            }));
            // Ascending by Message gives a, b, c, then plain. Descending by Id gives 3, 2, 1, then
            // -1.
            Assert.Equal("2a+ 1b+ 3c+ -1plain", open(EnumErrorsColumns.Message, EnumSortOrder.Ascending));
            Assert.Equal("3c+ 2a+ 1b+ -1plain", open(EnumErrorsColumns.Id, EnumSortOrder.Descending));
            Assert.Null(XLoggerViewer.OpenFile(Path.Combine(dir, "missing.xlog"), EnumErrorsColumns.Id, EnumSortOrder.Ascending));
        }
    }
}

/*
 * Reads the daily .xlog files back into entry rows for viewing. OpenLogError finds the file that
 * holds one incident id and returns that entry. OpenFile loads a whole file into a SortedList
 * ordered by ErrorGridRowComparer. Both pair each entry row with its first detail row.
 * OpenLogError also records the chosen file's name through XLoggerMethods.CurrentFileNameSession.
 */
using System;
using System.Collections;
using System.Linq;
using XLoggerWrapperLogDataBase;

public class XLoggerViewer
{
    public XLoggerViewer()
    {
    }

    public static SortedList OpenLogError(int id)
    {
        try
        {
            // GetAllFiles pushes the files in name (date) order, so the newest comes off the stack
            // first.
            Stack lst = XLoggerMethods.GetAllFiles();
            bool found = false;
            SortedList result = new SortedList();

            foreach (string logFile in lst)
            {
                System.Data.DataView nodeView = new System.Data.DataView();
                LoggerDatabase db = new LoggerDatabase();
                db.Locale = new System.Globalization.CultureInfo("en-US");
                nodeView.Table = db.Entry;
                db.ReadXml(logFile);
                foreach (LoggerDatabase.EntryRow row in nodeView.Table.Rows)
                {
                    // Only each file's first row is checked. If its Id is above id, the next older
                    // file is tried; otherwise this file is taken, even when id is not in it.
                    // Example: files starting at 40 and 12, looking for 25, skip the first and
                    // take the second.
                    if (row.Id > id) break;
                    found = true;
                    XLoggerMethods.CurrentFileNameSession = System.IO.Path.GetFileName(logFile);
                    break;
                }

                if (found)
                {
                    foreach (LoggerDatabase.EntryRow row in nodeView.Table.Rows)
                    {
                        if (row.Id == id)
                        {
                            // The entry's first detail row, or null when it has none.
                            result.Add(row, row.GetChildRows("Entry_Detail").FirstOrDefault());
                            break;
                        }
                    }
                    // The search ends at the first file taken, so an id missing from it gives an
                    // empty list, not null.
                    break;
                }
            }
            return result;
        }
        catch
        {
        }

        // Null is returned only when listing, reading or adding throws.
        return null;
    }


    public static  SortedList OpenFile(string filename,EnumErrorsColumns sortType, EnumSortOrder sortOrder)
    {
            System.Data.DataView nodeView = new System.Data.DataView();
            LoggerDatabase db = new LoggerDatabase();
            db.Locale = new System.Globalization.CultureInfo("en-US");
            nodeView.Table = db.Entry;

            if (!System.IO.File.Exists(filename))
                return null;
            db.ReadXml(filename);
            // Keys are ordered by the comparer, not by insertion, so the comparer's zero results
            // decide which rows count as duplicates.
            SortedList errorsList = new SortedList(new ErrorGridRowComparer(sortType, sortOrder));
            for (int i = 0; i < nodeView.Table.Rows.Count; i++)
            {
                try
                {
                    // A duplicate key throws; the entry is then skipped silently. The value is the
                    // entry's first detail row, or null when it has none.
                    errorsList.Add(nodeView.Table.Rows[i], nodeView.Table.Rows[i].GetChildRows("Entry_Detail").FirstOrDefault());
                }
                catch (Exception) { }
            }
            return errorsList;
    }
}

public class ErrorGridRowComparer : IComparer
{
    private EnumErrorsColumns mSortType;
    private EnumSortOrder mSortOrder;
    public ErrorGridRowComparer(EnumErrorsColumns sortType, EnumSortOrder sortOrder)
    {
        mSortType = sortType;
        mSortOrder = sortOrder;
    }

    public int Compare(object x, object y)
    {
        // Keys must be EntryRow objects; anything else makes the cast throw.
        LoggerDatabase.EntryRow rowX = (LoggerDatabase.EntryRow)x;
        LoggerDatabase.EntryRow rowY = (LoggerDatabase.EntryRow)y;
        int ret = 1;
        switch (mSortType)
        {
            case EnumErrorsColumns.Id:
                ret = rowX.Id.CompareTo(rowY.Id);
                break;
            case EnumErrorsColumns.Type:
                ret = rowX.Type.CompareTo(rowY.Type);

                // A tie becomes 1, so the SortedList never sees two keys as equal and keeps both
                // rows. Id ties stay 0, so OpenFile drops repeated Ids.
                if (ret == 0)
                {
                    ret = 1;
                }
                break;
            case EnumErrorsColumns.Message:
                ret = rowX.Message.CompareTo(rowY.Message);

                if (ret == 0)
                {
                    ret = 1;
                }
                break;
            case EnumErrorsColumns.Time:
                ret = DateTime.Compare(rowX.Time, rowY.Time);

                if (ret == 0)
                {
                    ret = 1;
                }
                break;
            case EnumErrorsColumns.SourceMethod:
                ret = rowX.SourceMethod.CompareTo(rowY.SourceMethod);

                if (ret == 0)
                {
                    ret = 1;
                }
                break;
            case EnumErrorsColumns.Details:
                // No field is compared here, so ret stays 1 for every pair.
                break;
        }
        // Descending order negates every result, including the forced 1, which becomes -1 and so
        // is still never zero.
        if (mSortOrder == EnumSortOrder.Descending)
            ret = -ret;

        return ret;
    }
}

/// <summary>
/// Stack trace offsets for Logger.WriteError(Exception, int, int): WEB skips the XLoggerMethods
/// frame, so the entry names the page method that called it.
/// </summary>
public static class LoggerDomain
{
    public const int WEB = 1;
}

/// <summary>
/// The columns ErrorGridRowComparer sorts XLoggerViewer.OpenFile's entries by.
/// </summary>
public enum EnumErrorsColumns
{
    Id,
    Type,
    Message,
    Time,
    SourceMethod,
    Details
}

public enum EnumSortOrder
{
    Ascending,
    Descending
}

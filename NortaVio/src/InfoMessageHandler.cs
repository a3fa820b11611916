namespace NortaVio
{
    /// <summary>
    /// Receives each progress or error text that DbHelper reports.
    /// </summary>
    public delegate void InfoMessageHandler(string message);
}

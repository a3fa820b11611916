/*
 * Checks how Record reads the trigger time and name from a record name, and how it writes and
 * removes the .cfg and .dat files. Each test gets its own temporary folder, deleted with its
 * contents when xUnit disposes the instance.
 */
using System;
using System.IO;
using Record = Oscillography.Record;
using Xunit;

public class RecordTests : IDisposable
{
    readonly string dir = Directory.CreateTempSubdirectory("osc").FullName;

    public void Dispose() => Directory.Delete(dir, true);

    [Fact]
    public void WellFormedNameGivesTriggerTimeAndName()
    {
        // "2020-01-02_03-04-05-678" is read as the time down to milliseconds. The remaining parts,
        // joined with spaces, give "Over Current".
        var record = new Record("2020-01-02_03-04-05-678_Over_Current");
        Assert.Equal(new DateTime(2020, 1, 2, 3, 4, 5, 678), record.TriggerTime);
        Assert.Equal("Over Current", record.TriggerName);
    }

    [Fact]
    public void NameWithoutUnderscoreHasNoTriggerNameAndTimeIsNow()
    {
        var record = new Record("plainrecord");
        Assert.Null(record.TriggerName);
        Assert.True((DateTime.Now - record.TriggerTime).Duration() < TimeSpan.FromMinutes(1));
        // "rec_1" has an underscore but no readable date, and still yields no trigger name.
        Assert.Null(new Record("rec_1").TriggerName);
    }

    [Fact]
    public void UnreadableDateFallsBackToNow()
    {
        // Month 13 cannot be parsed, so the time falls back to the current clock.
        var record = new Record("2020-13-02_03-04-05-678_Trip");
        Assert.True((DateTime.Now - record.TriggerTime).Duration() < TimeSpan.FromMinutes(1));
    }

    [Fact]
    public void WritesAndRemovesFilesUnderItsOwnName()
    {
        var record = new Record("rec_1");
        Assert.True(record.WriteCFG("cfg", dir));
        Assert.True(record.WriteDAT("dat", dir));
        Assert.Equal("cfg", File.ReadAllText(Path.Combine(dir, "rec_1.cfg")));
        Assert.Equal("dat", File.ReadAllText(Path.Combine(dir, "rec_1.dat")));
        // Only the .cfg is deleted; the .dat stays.
        Assert.True(record.RemoveCFG(dir));
        Assert.False(File.Exists(Path.Combine(dir, "rec_1.cfg")));
        Assert.True(File.Exists(Path.Combine(dir, "rec_1.dat")));
    }

    [Fact]
    public void WritesAndRemovesFilesUnderAGivenName()
    {
        var record = new Record("rec_1");
        // The optional last argument replaces the record's name as the file name.
        record.WriteCFG("c", dir, "other");
        record.WriteDAT("d", dir, "other");
        Assert.True(File.Exists(Path.Combine(dir, "other.cfg")));
        Assert.True(File.Exists(Path.Combine(dir, "other.dat")));
        Assert.False(File.Exists(Path.Combine(dir, "rec_1.cfg")));
        record.RemoveCFG(dir, "other");
        Assert.False(File.Exists(Path.Combine(dir, "other.cfg")));
    }
}

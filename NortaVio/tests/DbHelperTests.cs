/*
 * Runs DbHelper end to end against the server that StandInServer starts once for the whole class,
 * so rows written by one test stay visible to the others. Each test therefore uses its own device
 * serial and location. xUnit builds a new instance per test, so messages holds only what DbHelper
 * reported during that test. Devices are registered by a first import and attached with the
 * example's Attach. Results are checked by querying the tables directly.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Linq;
using NortaVio;
using Xunit;

public class DbHelperTests : IClassFixture<StandInServer>
{
    readonly StandInServer server;
    readonly List<string> messages = new List<string>();
    readonly DbHelper db;
    /// <summary>
    /// A fixed offset with no daylight saving, so every device time maps to one hour earlier in
    /// UTC, for example 10:00 to 09:00.
    /// </summary>
    static readonly TimeZoneInfo Zone = TimeZoneInfo.CreateCustomTimeZone("UTC+1", TimeSpan.FromHours(1), "UTC+1", "UTC+1");

    public DbHelperTests(StandInServer standIn)
    {
        server = standIn;
        db = new DbHelper(server.Connection);
        db.NewMessage += messages.Add;
    }

    static ImportSetting Setting(string serial) => new ImportSetting
    {
        DeviceSerialNumber = serial, DeviceType = "MC760", DeviceTimeZone = Zone, RecorderStorageInterval = 15
    };

    /// <summary>
    /// One Timestamp column plus one double column per caption. A caption's lines are ident, unit
    /// and an optional view type.
    /// </summary>
    static DataTable Measurements(params string[] captions)
    {
        var table = new DataTable();
        table.Columns.Add("Timestamp", typeof(DateTime));
        for (int c = 0; c < captions.Length; c++)
            table.Columns.Add(new DataColumn("C" + c, typeof(double)) { Caption = captions[c] });
        return table;
    }

    /// <summary>Registers the device through an import, then attaches it to its own location.</summary>
    int Attached(string serial)
    {
        var table = Measurements("P\nkW");
        table.Rows.Add(new DateTime(2024, 1, 1, 12, 0, 0), 1.0);
        // Returns 2 because the device is not yet attached. The import must still leave the device
        // known, since Attach finds it by serial and the query below needs its attachment row.
        Assert.Equal(2, db.ImportMeasurementRecorder(Setting(serial), table));
        NortaVioExample.Attach(server.Connection, serial, "Location " + serial);
        return (int)server.Query("SELECT LocationId FROM LocationDevices d JOIN Devices v ON v.Id = d.DeviceId WHERE v.Identification = @p0", serial)[0][0];
    }

    /// <summary>
    /// Every stored result of a location as ident, unit, UTC timestamp and value, sorted by ident
    /// then time so tests can pick rows by index.
    /// </summary>
    List<object[]> Results(int location) => server.Query(
        "SELECT i.Name, u.Name, r.Timestamp, r.Value FROM Results r JOIN PointResults p ON p.Id = r.Id JOIN ResultTypes t ON t.Id = p.ResultTypeId " +
        "JOIN Idents i ON i.Id = t.IdentId JOIN Units u ON u.Id = t.UnitId WHERE p.LocationId = @p0 ORDER BY i.Name, r.Timestamp", location);

    [Fact]
    public void TestDbConnectSaysWhetherTheServerAnswers()
    {
        Assert.True(db.TestDbConnect());
        Assert.Contains("Successfully connected to database.", messages);

        // FreePort gives a port nobody listens on, so connecting fails within the 5-second timeout
        // and exactly one error message is reported.
        var none = new DbHelper(NortaVioExample.ConnectionString("127.0.0.1," + StandInServer.FreePort()));
        var noneMessages = new List<string>();
        none.NewMessage += noneMessages.Add;
        Assert.False(none.TestDbConnect());
        Assert.StartsWith("Error connecting to database:", noneMessages.Single());
    }

    [Fact]
    public void MeasurementsLandInUtcAndASecondImportUpdates()
    {
        int location = Attached("M-1");
        var table = Measurements("P\nkW\n2", "U1\nV", "P\nkW\n2");
        table.Rows.Add(new DateTime(2024, 3, 1, 10, 0, 0), 12.5, 230.0, 99.0);
        table.Rows.Add(new DateTime(2024, 3, 1, 10, 15, 0), DBNull.Value, 231.0, 99.0);
        Assert.Equal(0, db.ImportMeasurementRecorder(Setting("M-1"), table));

        // Device time 10:00 at UTC+1 is 09:00 UTC; the empty cell and the repeated caption add no rows.
        var rows = Results(location).Where(r => (string)r[0] != "P" || (DateTime)r[2] > new DateTime(2024, 1, 2)).ToList();
        // After the filter the rows are P at 09:00, U1 at 09:00 and U1 at 09:15, so rows[1] is U1
        // 230.0 and rows[2] is the 231.0 checked below.
        Assert.Equal(3, rows.Count);
        Assert.Equal(new object[] { "P", "kW", new DateTime(2024, 3, 1, 9, 0, 0), 12.5 }, rows[0]);
        Assert.Equal(new object[] { "U1", "V", new DateTime(2024, 3, 1, 9, 15, 0), 231.0 }, rows[2]);
        // The third caption line, 2, became the ident's view type.
        Assert.Equal(2, (int)server.Query("SELECT ViewTypeId FROM Idents WHERE Name = @p0", "P")[0][0]);
        // For P at this location, LastResults holds a single row: the 09:00 UTC value.
        var last = server.Query("SELECT l.Timestamp, l.Value FROM LastResults l JOIN PointResults p ON p.Id = l.Id JOIN ResultTypes t ON t.Id = p.ResultTypeId JOIN Idents i ON i.Id = t.IdentId WHERE p.LocationId = @p0 AND i.Name = @p1", location, "P");
        Assert.Equal(new object[] { new DateTime(2024, 3, 1, 9, 0, 0), 12.5 }, last.Single());

        messages.Clear();
        // Changing one value and importing the same timestamps again updates the three existing
        // rows and inserts none, as the two messages show.
        table.Rows[0][1] = 13.0;
        Assert.Equal(0, db.ImportMeasurementRecorder(Setting("M-1"), table));
        Assert.Contains("UPDATE 3 rows.", messages);
        Assert.Contains("INSERT 0 rows.", messages);
        Assert.Equal(13.0, Results(location).Single(r => (string)r[0] == "P" && (DateTime)r[2] == new DateTime(2024, 3, 1, 9, 0, 0))[3]);
        // After two imports U1 is in group "*" only once, so the repeat added no membership.
        Assert.Equal(1, server.Query("SELECT COUNT(*) FROM IdentGroupMembers m JOIN IdentGroups g ON g.IdentGroupId = m.IdentGroupId JOIN ResultTypes t ON t.Id = m.ResultTypeId JOIN Idents i ON i.Id = t.IdentId WHERE g.Name = @p0 AND i.Name = @p1", "*", "U1")[0][0]);
    }

    [Fact]
    public void MeasurementImportErrorPathsReturnTheirCodes()
    {
        // Codes seen in this test: 3 for an empty table, 4 for a missing time zone, 1 for an
        // unreachable server, 2 for a device that is not attached or not allowed to upload, and 3
        // again for a caption with no unit line.
        var empty = Measurements("P\nkW");
        Assert.Equal(3, db.ImportMeasurementRecorder(new ImportSetting(), empty));

        var table = Measurements("P\nkW");
        table.Rows.Add(new DateTime(2024, 3, 1, 10, 0, 0), 1.0);
        var noZone = Setting("E-1");
        noZone.DeviceTimeZone = null;
        Assert.Equal(4, db.ImportMeasurementRecorder(noZone, table));

        var none = new DbHelper(NortaVioExample.ConnectionString("127.0.0.1," + StandInServer.FreePort()));
        Assert.Equal(1, none.ImportMeasurementRecorder(Setting("E-1"), table));

        Assert.Equal(2, db.ImportMeasurementRecorder(Setting("E-1"), table));
        Assert.Contains("Please attach device to location and enable data upload.", messages);

        Attached("E-2");
        messages.Clear();
        // A single-line caption gives no unit. The import fails before it announces any rows to
        // insert.
        var noUnit = Measurements("NoUnitLine");
        noUnit.Rows.Add(new DateTime(2024, 3, 1, 10, 0, 0), 1.0);
        Assert.Equal(3, db.ImportMeasurementRecorder(Setting("E-2"), noUnit));
        Assert.DoesNotContain(messages, m => m.StartsWith("Ready to insert"));
    }

    [Fact]
    public void ImportMeasurementsNeedsAKnownLocationAndReportsRowsCopied()
    {
        int location = Attached("L-1");
        var table = Measurements("Q\nkvar");
        for (int i = 0; i < 5001; i++) table.Rows.Add(new DateTime(2024, 4, 1).AddMinutes(i), (double)i);
        long copied = 0;
        // Keeps the last count the event reports. It ends at 5000 while all 5001 rows are stored,
        // so the event's value is not the total.
        db.DbRowsInserted += (sender, e) => copied = e.RowsCopied;

        var setting = Setting(null);
        setting.LocationId = location;
        Assert.True(db.ImportMeasurements(setting, table));
        Assert.Equal(5000, copied);
        Assert.Equal(5001, Results(location).Count(r => (string)r[0] == "Q"));

        // A location id with no row makes ImportMeasurements return false.
        setting.LocationId = 999999;
        Assert.False(db.ImportMeasurements(setting, table));
    }

    /// <summary>
    /// Alarm 255's ident, unit and limit are arbitrary, and the tests below show they are replaced.
    /// </summary>
    static Dictionary<byte, AlarmSetting> AlarmSettings() => new Dictionary<byte, AlarmSetting>
    {
        [1] = new AlarmSetting { AlarmIdent = "I1", AlarmUnit = "A", Condition = 1, Limit = 100, ThermalFunction = 0 },
        [255] = new AlarmSetting { AlarmIdent = "x", AlarmUnit = "y", Condition = 1, Limit = 5, ThermalFunction = 1 },
    };

    [Fact]
    public void AlarmSettingsAreInsertedUpdatedAndDeletedWithTheirSubscriptions()
    {
        int location = Attached("S-1");
        var setting = Setting("S-1");
        setting.AlarmSettings = AlarmSettings();
        Assert.Equal(0, db.ImportAlarmSettings(setting));
        var stored = server.Query("SELECT AlarmId, Condition, ConditionValue, TFunction, AlarmSettingsId FROM AlarmSettings WHERE LocationId = @p0 ORDER BY AlarmId", location);
        // Condition 1 and thermal function 0 come back as the bit values true and false. The fifth
        // column, the row's id, is kept for the subscription step.
        Assert.Equal(new object[] { 1, true, 100.0, false }, stored[0].Take(4));
        // Alarm 255 is the power-off alarm whatever the device sent.
        Assert.Equal(new object[] { 255, false, 0.0, false }, stored[1].Take(4));
        // ImportAlarmSettings also changes the caller's dictionary, renaming alarm 255.
        Assert.Equal("PowerOff", setting.AlarmSettings[255].AlarmIdent);

        setting.AlarmSettings[1].Limit = 120;
        Assert.Equal(0, db.ImportAlarmSettings(setting));
        Assert.Equal(120.0, server.Query("SELECT ConditionValue FROM AlarmSettings WHERE LocationId = @p0 AND AlarmId = 1", location).Single()[0]);

        // Subscribes a user to alarm 1's settings row. The trailing SELECT gives Query a result
        // set to read.
        server.Query("INSERT INTO aspnetdb.dbo.aspnet_UsersAlarmSettings (UserId, AlarmSettingsId) VALUES (@p0, @p1); SELECT 1", Guid.NewGuid(), stored[0][4]);
        // An empty ident and unit for alarm 1 remove both its settings row and the user's
        // subscription to it.
        setting.AlarmSettings = new Dictionary<byte, AlarmSetting> { [1] = new AlarmSetting { AlarmIdent = "", AlarmUnit = "" } };
        Assert.Equal(0, db.ImportAlarmSettings(setting));
        Assert.Empty(server.Query("SELECT 1 FROM AlarmSettings WHERE LocationId = @p0 AND AlarmId = 1", location));
        Assert.Empty(server.Query("SELECT 1 FROM aspnetdb.dbo.aspnet_UsersAlarmSettings WHERE AlarmSettingsId = @p0", stored[0][4]));

        // An empty settings dictionary is rejected with 3.
        setting.AlarmSettings = new Dictionary<byte, AlarmSetting>();
        Assert.Equal(3, db.ImportAlarmSettings(setting));
    }

    static DataTable Alarms()
    {
        var table = new DataTable();
        table.Columns.Add("Alarm", typeof(byte));
        table.Columns.Add("EndStatus", typeof(bool));
        table.Columns.Add("Start", typeof(DateTime));
        table.Columns.Add("End", typeof(DateTime));
        return table;
    }

    [Fact]
    public void AlarmsLandWithPowerOffRowsAndLastAlarms()
    {
        int location = Attached("A-1");
        var setting = Setting("A-1");
        setting.AlarmSettings = AlarmSettings();
        var table = Alarms();
        // Alarm 1 from 10:00 to 10:05 device time becomes two rows. The first is a start with
        // status 1 at 09:00 UTC, the second an end with status 0 at 09:05 carrying the 300-second
        // duration.
        table.Rows.Add((byte)1, true, new DateTime(2024, 5, 1, 10, 0, 0), new DateTime(2024, 5, 1, 10, 5, 0));
        table.Rows.Add((byte)255, false, new DateTime(2024, 5, 1, 11, 0, 0), DBNull.Value);
        // A row without an alarm number is left out, not a failure.
        table.Rows.Add(DBNull.Value, true, new DateTime(2024, 5, 1, 12, 0, 0), new DateTime(2024, 5, 1, 12, 1, 0));
        Assert.Equal(0, db.ImportAlarmRecorder(setting, table));

        var rows = server.Query("SELECT Num, Status, Timestamp, Duration FROM Alarms WHERE LocationId = @p0 ORDER BY Timestamp", location);
        Assert.Equal(new object[] { (short)1, (short)1, new DateTime(2024, 5, 1, 9, 0, 0), DBNull.Value }, rows[0]);
        Assert.Equal(new object[] { (short)1, (short)0, new DateTime(2024, 5, 1, 9, 5, 0), 300L }, rows[1]);
        // Alarm 255 is stored as number 0 with the power-fail status.
        Assert.Equal(new object[] { (short)0, (short)2, new DateTime(2024, 5, 1, 10, 0, 0), DBNull.Value }, rows[2]);
        // One LastAlarms row each for alarm numbers 1 and 0.
        Assert.Equal(2, server.Query("SELECT COUNT(*) FROM LastAlarms WHERE LocationId = @p0", location)[0][0]);

        // Importing the same table again updates the three alarm rows and adds none.
        Assert.Equal(0, db.ImportAlarmRecorder(setting, table));
        Assert.Contains("UPDATE 3 rows.", messages);
        Assert.Equal(3, server.Query("SELECT COUNT(*) FROM Alarms WHERE LocationId = @p0", location)[0][0]);
        // The second import updates each alarm's own LastAlarms row, keeping its limit.
        Assert.Equal(new object[] { 100.0, 0.0 },
            server.Query("SELECT ConditionValue FROM LastAlarms WHERE LocationId = @p0 ORDER BY Timestamp", location).Select(r => r[0]));
    }

    [Fact]
    public void AnAlarmSettingThatFailsToResolveStopsTheAlarmImport()
    {
        Attached("A-2");
        var setting = Setting("A-2");
        setting.AlarmSettings = AlarmSettings();
        // Alarm 2 has no ident and never appears in the table, yet it alone makes the whole import
        // fail with 3.
        setting.AlarmSettings[2] = new AlarmSetting { AlarmIdent = null, AlarmUnit = "A" };
        var table = Alarms();
        table.Rows.Add((byte)1, true, new DateTime(2024, 5, 1, 10, 0, 0), new DateTime(2024, 5, 1, 10, 5, 0));
        Assert.Equal(3, db.ImportAlarmRecorder(setting, table));
        Assert.Contains("Alarm settings tranform error.", messages);
    }
}

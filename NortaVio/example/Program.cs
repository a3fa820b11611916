/*
 * Main takes a server address and a command, builds a connection string, prints DbHelper's events
 * as they fire, and runs one import or one direct database step. The import commands first turn
 * CSV files into the ImportSetting, DataTable or alarm dictionary that DbHelper expects. Attach
 * and Show do not use DbHelper and run their own SQL through SqlClient. The tests also call
 * ConnectionString and Attach. Fields are split on bare commas, so no field can hold a comma, and
 * quotes are kept as plain text.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Globalization;
using System.IO;
using System.Linq;
using NortaVio;

/// <summary>
/// Builds the ImportSetting and DataTable a caller would, from small CSV files, and runs one of
/// DbHelper's jobs, printing every message and the result.
/// </summary>
public static class NortaVioExample
{
    const string Usage = @"usage: NortaVioExample <server,port> <command> ...
  test                                                       TestDbConnect
  measurements <csv> <serial> <device type> <time zone> [interval]   ImportMeasurementRecorder
  location <csv> <location id> <time zone> [interval]        ImportMeasurements
  alarmsettings <settings csv> <serial> <device type>        ImportAlarmSettings
  alarms <csv> <settings csv> <serial> <device type> <time zone>     ImportAlarmRecorder
  attach <serial> <location name>                            attach the device to the location, upload allowed
  show <table>                                               print a table's rows";

    public static int Main(string[] args)
    {
        if (args.Length < 2) { Console.WriteLine(Usage); return 2; }
        var connection = ConnectionString(args[0]);
        var db = new DbHelper(connection);
        // Each message text is printed indented. The bulk-copy line shows the running count each
        // time the event fires, and that count need not be the final total: the tests see 5000
        // reported for 5001 rows.
        db.NewMessage += message => Console.WriteLine("  " + message);
        db.DbRowsInserted += (sender, e) => Console.WriteLine("  {0} rows copied", e.RowsCopied);
        // Holds a bool or an int code, depending on the method called. It is only printed, so the
        // exit code stays 0 whatever the import returned.
        object result;
        switch (args[1])
        {
            case "test": result = db.TestDbConnect(); break;
            // Further arguments are read by position: CSV file, serial, device type, time zone id,
            // then an optional storage interval that defaults to 15.
            case "measurements": result = db.ImportMeasurementRecorder(Setting(args[3], args[4], args[5], args.Length > 6 ? args[6] : "15"), Measurements(args[2])); break;
            case "location":
                // No serial or device type is given here, because ImportMeasurements is addressed
                // by the location id set on the next line.
                var setting = Setting(null, null, args[4], args.Length > 5 ? args[5] : "15");
                setting.LocationId = int.Parse(args[3]);
                result = db.ImportMeasurements(setting, Measurements(args[2]));
                break;
            case "alarmsettings":
                var settings = Setting(args[3], args[4], null, "0");
                settings.AlarmSettings = AlarmSettings(args[2]);
                result = db.ImportAlarmSettings(settings);
                break;
            case "alarms":
                var alarmSetting = Setting(args[4], args[5], args[6], "0");
                alarmSetting.AlarmSettings = AlarmSettings(args[3]);
                result = db.ImportAlarmRecorder(alarmSetting, Alarms(args[2]));
                break;
            case "attach": Attach(connection, args[2], args[3]); result = "attached"; break;
            case "show": Show(connection, args[2]); return 0;
            default: Console.WriteLine(Usage); return 2;
        }
        Console.WriteLine("Result: {0}", result);
        return 0;
    }

    public static SqlConnectionStringBuilder ConnectionString(string server) => new SqlConnectionStringBuilder
    {
        DataSource = server, InitialCatalog = "NortaVio", UserID = "nortavio", Password = "nortavio", Encrypt = false, ConnectTimeout = 5
    };

    /// <summary>
    /// An empty or "-" time zone gives null, which the tests show ImportMeasurementRecorder rejects
    /// with 4. Any other text must be a system time zone id, or FindSystemTimeZoneById throws.
    /// </summary>
    static ImportSetting Setting(string serial, string type, string timeZone, string interval) => new ImportSetting
    {
        DeviceSerialNumber = serial,
        DeviceType = type,
        DeviceTimeZone = string.IsNullOrEmpty(timeZone) || timeZone == "-" ? null : TimeZoneInfo.FindSystemTimeZoneById(timeZone),
        RecorderStorageInterval = int.Parse(interval),
    };

    /// <summary>
    /// Blank lines are dropped, and every other line becomes its trimmed fields. For example "
    /// 2024-03-01 10:00 , 12.5 , " gives "2024-03-01 10:00", "12.5" and "".
    /// </summary>
    static IEnumerable<string[]> Csv(string file) =>
        File.ReadAllLines(file).Where(l => l.Trim().Length > 0).Select(l => l.Split(',').Select(f => f.Trim()).ToArray());

    /// <summary>
    /// First line: Timestamp, then one caption per quantity with its lines separated by '|'
    /// (ident|unit[|view type]); then a time and the values per line, an empty cell for none.
    /// </summary>
    public static DataTable Measurements(string file)
    {
        var lines = Csv(file).ToList();
        var table = new DataTable();
        table.Columns.Add(lines[0][0], typeof(DateTime));
        // Value columns get positional names C1, C2 and so on, and the header text goes only into
        // Caption. For example "P|kW|2" becomes a caption of three lines: P, kW and 2.
        for (int c = 1; c < lines[0].Length; c++)
            table.Columns.Add(new DataColumn("C" + c, typeof(double)) { Caption = lines[0][c].Replace('|', '\n') });
        // Cell 0 is parsed as a date and the others as doubles, both in the invariant culture, so
        // '.' is the decimal point. An empty cell becomes DBNull. A line with more cells than
        // columns makes Rows.Add throw, and a shorter line leaves the remaining cells null.
        foreach (var line in lines.Skip(1))
            table.Rows.Add(line.Select((v, c) => c == 0 ? DateTime.Parse(v, CultureInfo.InvariantCulture)
                : v == "" ? DBNull.Value : (object)double.Parse(v, CultureInfo.InvariantCulture)).ToArray());
        return table;
    }

    /// <summary>Alarm, Ident, Unit, Condition, Limit, ThermalFunction per line after a header.</summary>
    public static Dictionary<byte, AlarmSetting> AlarmSettings(string file) =>
        Csv(file).Skip(1).ToDictionary(f => byte.Parse(f[0]), f => new AlarmSetting
        {
            AlarmIdent = f[1], AlarmUnit = f[2], Condition = byte.Parse(f[3]),
            Limit = double.Parse(f[4], CultureInfo.InvariantCulture), ThermalFunction = byte.Parse(f[5])
        });

    /// <summary>Alarm, EndStatus (true/false), Start, End per line after a header; empty cells are none.</summary>
    public static DataTable Alarms(string file)
    {
        var table = new DataTable();
        table.Columns.Add("Alarm", typeof(byte));
        table.Columns.Add("EndStatus", typeof(bool));
        table.Columns.Add("Start", typeof(DateTime));
        table.Columns.Add("End", typeof(DateTime));
        // Every cell is optional. A row with an empty alarm number is kept as DBNull, and the
        // tests show the import leaves such a row out.
        foreach (var f in Csv(file).Skip(1))
            table.Rows.Add(f[0] == "" ? DBNull.Value : byte.Parse(f[0]), f[1] == "" ? DBNull.Value : bool.Parse(f[1]),
                f[2] == "" ? DBNull.Value : DateTime.Parse(f[2], CultureInfo.InvariantCulture),
                f[3] == "" ? DBNull.Value : DateTime.Parse(f[3], CultureInfo.InvariantCulture));
        return table;
    }

    /// <summary>
    /// Attaches the device to the location (made when missing) from now on and allows its data upload.
    /// </summary>
    public static void Attach(SqlConnectionStringBuilder connection, string serial, string location)
    {
        using var conn = new SqlConnection(connection.ConnectionString);
        conn.Open();
        // The steps run in order. First the location is created if no row has that name. Then the
        // device's open attachment is closed at the current UTC time, a new attachment to the
        // lowest Id with that name is opened, and upload is allowed. Closing comes first because
        // the new row also has ValidTo NULL and would otherwise be closed at once. An unknown
        // serial matches no device, so only the location is created.
        var cmd = new SqlCommand(@"IF NOT EXISTS (SELECT 1 FROM Locations WHERE Name = @Location) INSERT INTO Locations (Name) VALUES (@Location);
            UPDATE LocationDevices SET ValidTo = @Now WHERE ValidTo IS NULL AND DeviceId IN (SELECT Id FROM Devices WHERE Identification = @Serial);
            INSERT INTO LocationDevices (LocationId, DeviceId, ValidFrom)
                SELECT (SELECT MIN(Id) FROM Locations WHERE Name = @Location), Id, @Now FROM Devices WHERE Identification = @Serial;
            UPDATE Devices SET DataUploadAllowed = 1 WHERE Identification = @Serial", conn);
        cmd.Parameters.AddWithValue("@Location", location);
        cmd.Parameters.AddWithValue("@Serial", serial);
        cmd.Parameters.AddWithValue("@Now", DateTime.UtcNow);
        cmd.ExecuteNonQuery();
    }

    static void Show(SqlConnectionStringBuilder connection, string table)
    {
        // Dots are removed before the check, so a schema-qualified name such as dbo.Results
        // passes. Any character other than a letter, digit or '_' throws before the name is put
        // into the SQL.
        if (!table.Replace(".", "").All(c => char.IsLetterOrDigit(c) || c == '_')) throw new ArgumentException("not a table name: " + table);
        using var conn = new SqlConnection(connection.ConnectionString);
        conn.Open();
        using var reader = new SqlCommand("SELECT * FROM " + table, conn).ExecuteReader();
        // Prints one line of column names, then one tab-separated line per row. Values use
        // invariant formatting, and DBNull prints as an empty field.
        Console.WriteLine(string.Join("\t", Enumerable.Range(0, reader.FieldCount).Select(reader.GetName)));
        while (reader.Read())
            Console.WriteLine(string.Join("\t", Enumerable.Range(0, reader.FieldCount).Select(i => Convert.ToString(reader.GetValue(i), CultureInfo.InvariantCulture))));
    }
}

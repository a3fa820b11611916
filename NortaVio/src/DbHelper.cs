/*
 * Imports recorder data and alarm settings from in-memory DataTables into a SQL Server database
 * and reports progress as text through the NewMessage event. Each public import first checks its
 * input and that the database can be reached. It then resolves the device and its current upload
 * location, creating missing devices, device types, idents, units, result types and point results
 * through get-or-insert helpers. Next it reshapes the input rows into the column layout of a
 * staging table, empties that table with a stored procedure, bulk-copies the rows into it and runs
 * a merge stored procedure. Every helper opens and disposes its own connection from the shared
 * connection string, so nothing stays open between steps and no step runs inside a transaction.
 * The byte results mean 0 success, 1 no connection, 2 no upload location, 3 any other failure and
 * 4 missing time zone.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.Diagnostics;
using System.Linq;
using System.Text.RegularExpressions;

namespace NortaVio
{
    /// <summary>
    /// The only state is the connection string builder and two events. Callers drive everything
    /// through the public import methods, which chain the private lookups and transforms in a fixed
    /// order.
    /// </summary>
    public class DbHelper
    {
        /// <summary>
        /// Raised by InfoMessage with one formatted string for each progress, lookup and error
        /// message produced anywhere in the class.
        /// </summary>
        public event InfoMessageHandler NewMessage;

        /// <summary>
        /// Hooked onto each SqlBulkCopy in BulkInsertInDb, so subscribers get row-count callbacks
        /// during staging inserts. Every caller passes a notify interval of 5000 rows.
        /// </summary>
        public event SqlRowsCopiedEventHandler DbRowsInserted;

        /// <summary>
        /// Held by reference and read through ConnectionString each time a connection is created,
        /// so changes the caller makes to the same builder object later affect all later calls.
        /// </summary>
        SqlConnectionStringBuilder connStr;

        /// <summary>
        /// Stores the builder without checking it. A null builder only fails when a method first
        /// reads ConnectionString.
        /// </summary>
        public DbHelper(SqlConnectionStringBuilder ConnectionString)
        {
            connStr = ConnectionString;
        }

        /// <summary>
        /// Does nothing when no handler is attached, so every message in the class is dropped
        /// silently in that case.
        /// </summary>
        private void InfoMessage(string message)
        {
            if (NewMessage != null)
                NewMessage(message);
        }

        /// <summary>
        /// Opens and closes a connection once to report reachability as true or false, with a
        /// message on both outcomes. The finally block closes the connection after either return.
        /// </summary>
        public bool TestDbConnect()
        {
            // The connection is created outside the try, so an exception thrown while building it
            // goes to the caller instead of producing false.
            SqlConnection myConnection = new SqlConnection(connStr.ConnectionString);

            try
            {
                myConnection.Open();
                InfoMessage(string.Format("Successfully connected to database."));
                return true;
            }
            catch (Exception ex)
            {
                InfoMessage(string.Format("Error connecting to database: {0}.", ex.Message));
                return false;
            }
            finally
            {
                if (myConnection != null)
                    myConnection.Close();
            }
        }

        /// <summary>
        /// Same reachability check as TestDbConnect, used by the import methods as a gate before
        /// any query. The using block disposes the connection, so later steps must open their own.
        /// </summary>
        private bool DbConnect()
        {
            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                try
                {
                    myConnection.Open();
                    InfoMessage(string.Format("Successfully connected to database."));
                    return true;
                }
                catch (Exception ex)
                {
                    InfoMessage(string.Format("Error connecting to database: {0}.", ex.Message));
                    return false;
                }
            }    
        }

        /// <summary>
        /// Imports one recorder's measurement table. Input checks run before any database work. The
        /// device is then found or created, its active upload location is required, and the rows
        /// are transformed, staged in ResultsImport and merged. Return codes: 0 success, 1
        /// unreachable database, 2 no upload location, 3 empty input or any failed step, 4 missing
        /// time zone.
        /// </summary>
        public byte ImportMeasurementRecorder(ImportSetting importSettings, DataTable miqendata)
        {
            // An empty table is rejected before connecting, so it costs no database round trip.
            if (miqendata.Rows.Count == 0)
            {
                InfoMessage(string.Format("Empty import."));
                return 3;
            }

            // The device time zone is required because TransformMeasurementData converts every
            // timestamp to UTC with it.
            if (importSettings.DeviceTimeZone == null)
            {
                InfoMessage(string.Format("Timezone not defined."));
                return 4;
            }

            bool canConnect = DbConnect();
            if (!canConnect)
            {
                InfoMessage(string.Format("Error connecting to database."));
                return 1;
            }

            try
            {
                // GetDeviceId creates the device, and if needed its type, when the serial number
                // is unknown. It therefore returns null only when a query or an insert fails.
                int? DeviceDbId = GetDeviceId(importSettings.DeviceSerialNumber, importSettings.DeviceType);

                // No message is written here because GetDeviceId or CreateNewDevice has already
                // reported why the id is missing.
                if (!DeviceDbId.HasValue)
                    return 3;

                InfoMessage(string.Format("Device {0} found, Id {1}.", importSettings.DeviceSerialNumber, DeviceDbId));

                // A location is found only while the device link has no ValidTo and the device has
                // data upload allowed. Anything else yields code 2.
                int? DeviceLocationId = GetUploadLocationId(DeviceDbId.Value);

                if (!DeviceLocationId.HasValue)
                {
                    InfoMessage(string.Format("Please attach device to location and enable data upload."));
                    return 2;
                }

                InfoMessage(string.Format("Device attached to location {0}, ready to upload.", DeviceLocationId));

                // Besides building the staging rows, this call writes one LastResults row per
                // mapped column. Those rows are therefore already stored even if the bulk insert
                // or merge below fails.
                DataTable transformedRows = TransformMeasurementData(DeviceLocationId.Value,importSettings, miqendata);
                int nrOfTransformedImportRows = transformedRows.Rows.Count;

                // Zero rows means no column mapped to a point result, or every mapped column held
                // only empty cells.
                if(nrOfTransformedImportRows==0)
                {
                    InfoMessage(string.Format("Data transform error."));
                    return 3;
                }

                InfoMessage(string.Format("Ready to insert {0} measurements.", nrOfTransformedImportRows));

                // BulkInsertInDb empties ResultsImport and then copies the rows into it. The merge
                // procedure is called only after this call's rows have been staged.
                bool inserted = BulkInsertInDb("ResultsImport", transformedRows, 5000);
                if (!inserted)
                    return 3;

                bool merged = MergeImportTable("MergeResults");
                if (!merged)
                    return 3;

                return 0;
            }
            catch (Exception ex)
            {
                // String concatenation turns a null InnerException into nothing, so only the outer
                // message is reported in that case.
                InfoMessage(ex.Message + ex.InnerException);
                return 3;
            }
        }

        /// <summary>
        /// Imports alarm events for one recorder and follows the same checks and return codes as
        /// the measurement import. It also maps alarm numbers to location alarm settings, stages
        /// rows in AlarmsImport, merges them with MergeAlarms, and then upserts the latest alarm
        /// state per alarm number into LastAlarms.
        /// </summary>
        public byte ImportAlarmRecorder(ImportSetting importSettings, DataTable alarmData)
        {
            if (alarmData.Rows.Count == 0)
            {
                InfoMessage(string.Format("Empty import."));
                return 3;
            }

            // The time zone is used both when transforming the alarm rows and when writing
            // LastAlarms.
            if (importSettings.DeviceTimeZone == null)
            {
                InfoMessage(string.Format("Timezone not defined."));
                return 4;
            }

            bool canConnect = DbConnect();
            if (!canConnect)
            {
                InfoMessage(string.Format("Error connecting to database."));
                return 1;
            }

            try
            {
                int? DeviceDbId = GetDeviceId(importSettings.DeviceSerialNumber, importSettings.DeviceType);

                if (!DeviceDbId.HasValue)
                {
                    InfoMessage(string.Format("Device can't be found."));
                    return 3;
                }

                InfoMessage(string.Format("Device {0} found, Id {1}.", importSettings.DeviceSerialNumber, DeviceDbId));

                int? DeviceLocationId = GetUploadLocationId(DeviceDbId.Value);

                if (!DeviceLocationId.HasValue)
                {
                    InfoMessage(string.Format("Please attach device to location and enable data upload."));
                    return 2;
                }

                InfoMessage(string.Format("Device attached to location {0}, ready to upload.", DeviceLocationId));

                // Setting 255 is overwritten in place in the caller's AlarmSetting objects before
                // mapping. Settings whose ident, unit or result type cannot be resolved are left
                // out of the returned dictionary.
                Dictionary<byte,LocationAlarmSetting> locaSettings = TransformAlarmSettings(DeviceDbId.Value,DeviceLocationId.Value, importSettings.AlarmSettings);

                
                // One unresolved setting fails the whole import. Any missing setting would later
                // make its alarm rows be skipped.
                if (locaSettings.Count!=importSettings.AlarmSettings.Count)
                {
                    InfoMessage(string.Format("Alarm settings tranform error."));
                    return 3;
                }

                DataTable transformedRows = TransformAlarmData(locaSettings, alarmData, importSettings.DeviceTimeZone);
                int nrOfTransformedImportRows = transformedRows.Rows.Count;

                if (nrOfTransformedImportRows == 0)
                {
                    InfoMessage(string.Format("Data transform error."));
                    return 3;
                }

                // A finished alarm produces a start row and an end row, so halving estimates the
                // alarm count. For example, 3 finished alarms give 6 rows and report 3. One
                // finished alarm plus one still-active alarm give 3 rows and report 1, so the
                // figure is approximate.
                InfoMessage(string.Format("Ready to insert {0} alarms.", nrOfTransformedImportRows/2));

                bool inserted = BulkInsertInDb("AlarmsImport", transformedRows, 5000);
                if (!inserted)
                    return 3;

                bool merged = MergeImportTable("MergeAlarms");
                if (!merged)
                    return 3;

                Dictionary<LocationAlarmSetting, DataRow> lastAlarms = TransformLastAlarmsData(locaSettings,alarmData); //za svaki od alarma dohvatiti zadnje vrijednosti

                // Failures inside InsertLastAlarms are only reported as messages and do not change
                // the return code of 0.
                if(lastAlarms.Count>0)
                    InsertLastAlarms(lastAlarms, importSettings.DeviceTimeZone);

                return 0;
            }
            catch (Exception ex)
            {
                InfoMessage(ex.Message + ex.InnerException);
                return 3;
            }
        }

        /// <summary>
        /// Writes the device's alarm settings to the AlarmSettings table of its current location.
        /// Each alarm number is either upserted or, when its ident is empty, deleted together with
        /// rows that reference it. No time zone is needed. Return codes follow the other imports.
        /// </summary>
        public byte ImportAlarmSettings(ImportSetting importSettings)
        {
            if (importSettings.AlarmSettings.Count==0)
            {
                InfoMessage(string.Format("Empty import."));
                return 3;
            }

            bool canConnect = DbConnect();
            if (!canConnect)
            {
                InfoMessage(string.Format("Error connecting to database."));
                return 1;
            }

            try
            {
                int? DeviceDbId = GetDeviceId(importSettings.DeviceSerialNumber, importSettings.DeviceType);

                if (!DeviceDbId.HasValue)
                {
                    InfoMessage(string.Format("Device can't be found."));
                    return 3;
                }

                InfoMessage(string.Format("Device {0} found, Id {1}.", importSettings.DeviceSerialNumber, DeviceDbId));

                int? DeviceLocationId = GetUploadLocationId(DeviceDbId.Value);

                if (!DeviceLocationId.HasValue)
                {
                    InfoMessage(string.Format("Please attach device to location and enable data upload."));
                    return 2;
                }

                InfoMessage(string.Format("Device attached to location {0}, ready to upload.", DeviceLocationId));

                // Setting 255 comes back from the transform with the PowerOff ident, so it always
                // takes the upsert branch and never the delete branch.
                Dictionary<byte, LocationAlarmSetting> locaSettings = TransformAlarmSettings(DeviceDbId.Value, DeviceLocationId.Value, importSettings.AlarmSettings);

                if (locaSettings.Count != importSettings.AlarmSettings.Count)
                {
                    InfoMessage(string.Format("Alarm settings tranform error."));
                    return 3;
                }

                InfoMessage(string.Format("Ready to insert alarms."));

                // Each setting runs on its own connection with no transaction. When one fails, the
                // method returns 3 and the settings already written stay in place.
                foreach(KeyValuePair<byte,LocationAlarmSetting> locaSetting in locaSettings)
                {
                    using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
                    {
                        SqlCommand myCommand;
                        // An empty AlarmIdent selects the delete branch for this location and
                        // alarm number.
                        if (locaSetting.Value.AlarmIdent != "")
                        {
                            // Upserts on LocationId plus AlarmId. AlarmId is the raw dictionary
                            // key, so alarm 255 is stored here as 255, unlike the alarm event
                            // rows, which store it as 0.
                            string cmdText = @"IF NOT EXISTS (SELECT TOP 1 1 FROM AlarmSettings WHERE LocationId = @LocationId AND AlarmId = @AlarmId ) 
                            BEGIN  
                                INSERT INTO AlarmSettings (LocationId, AlarmId, ResultTypeId, Condition, ConditionValue, TFunction) VALUES 
                                                            (@LocationId, @AlarmId, @ResultTypeId, @Condition, @ConditionValue, @TFunction) 
                            END 
                            ELSE 
                            BEGIN  
                                UPDATE AlarmSettings SET ResultTypeId = @ResultTypeId, Condition = @Condition, ConditionValue = @ConditionValue, TFunction = @TFunction Where LocationId = @LocationId AND AlarmId = @AlarmId 
                            END";
                            myCommand = new SqlCommand(cmdText, myConnection);
                            myCommand.Parameters.Add("@LocationId", SqlDbType.Int);
                            myCommand.Parameters["@LocationId"].Value = locaSetting.Value.LocationId;
                            myCommand.Parameters.Add("@AlarmId", SqlDbType.Int);
                            myCommand.Parameters["@AlarmId"].Value = locaSetting.Key;
                            myCommand.Parameters.Add("@ResultTypeId", SqlDbType.Int);
                            myCommand.Parameters["@ResultTypeId"].Value = locaSetting.Value.ResultTypeId;
                            myCommand.Parameters.Add("@Condition", SqlDbType.Bit);
                            myCommand.Parameters["@Condition"].Value = locaSetting.Value.Condition;
                            myCommand.Parameters.Add("@ConditionValue", SqlDbType.Float);
                            myCommand.Parameters["@ConditionValue"].Value = locaSetting.Value.Limit;
                            myCommand.Parameters.Add("@TFunction", SqlDbType.Bit);
                            myCommand.Parameters["@TFunction"].Value = locaSetting.Value.ThermalFunction;
                        }
                        else
                        {
                            // The dependent rows in the other database are removed first because
                            // their subquery reads the AlarmSettings rows that the second DELETE
                            // then removes. Nothing happens when the setting does not exist.
                            string cmdText = @"IF EXISTS (SELECT TOP 1 1 FROM AlarmSettings WHERE LocationId = @LocationId AND AlarmId = @AlarmId ) 
                                            BEGIN  
                                                DELETE FROM aspnetdb.dbo.aspnet_UsersAlarmSettings WHERE AlarmSettingsId in 
                                                    (SELECT a.AlarmSettingsId FROM AlarmSettings a WHERE LocationId = @LocationId AND AlarmId = @AlarmId)
                                                DELETE FROM AlarmSettings WHERE LocationId = @LocationId AND AlarmId = @AlarmId 
                                            END";
                            myCommand = new SqlCommand(cmdText, myConnection);
                            myCommand.Parameters.Add("@LocationId", SqlDbType.Int);
                            myCommand.Parameters["@LocationId"].Value = locaSetting.Value.LocationId;
                            myCommand.Parameters.Add("@AlarmId", SqlDbType.Int);
                            myCommand.Parameters["@AlarmId"].Value = locaSetting.Key;
                        }
                                                    
                        try 
                        {
                            myConnection.Open();
                            int res = myCommand.ExecuteNonQuery();
                        }
                        catch (Exception ex)
                        {
                            // Returns at the first failed setting, so settings later in the
                            // dictionary are not attempted.
                            InfoMessage(string.Format("Not inserted: {0} {1}", ex.Message, ex.InnerException));
                            return 3;
                        }
                                               
                    }
                }

                return 0;
            }
            catch (Exception ex)
            {
                InfoMessage(ex.Message + ex.InnerException);
                return 3;
            }
        }
        
        /// <summary>
        /// Bool variant of the measurement import that takes the location id straight from the
        /// settings. It does no device lookup or upload-allowed check and reports nothing on early
        /// failures. Every failure, including an exception, returns false.
        /// </summary>
        public bool ImportMeasurements(ImportSetting importSettings, DataTable importData)
        {
            bool uploadSuccessfull = false;
            if(importData.Rows.Count==0 || importSettings.DeviceTimeZone==null)
                return uploadSuccessfull;
            
            bool dbAvailable = DbConnect();
            if(!dbAvailable)
                return uploadSuccessfull;

            try
            {
                int DeviceDbId = importSettings.LocationId;
                // Only confirms that a Locations row with this id exists and returns the same id.
                // Otherwise it returns null.
                int? DeviceLocationId = GetUploadLocationById(importSettings.LocationId);

                if (!DeviceLocationId.HasValue)
                    return false;

                DataTable transformedRows = TransformMeasurementData(DeviceLocationId.Value, importSettings, importData);
                int nrOfTransformedImportRows = transformedRows.Rows.Count;

                if (0 == nrOfTransformedImportRows)
                    return uploadSuccessfull;

                bool inserted = BulkInsertInDb("ResultsImport", transformedRows, 5000);
                if (!inserted)
                    return uploadSuccessfull;

                bool merged = MergeImportTable("MergeResults");
                if (!merged)
                    return uploadSuccessfull;

                uploadSuccessfull = true;
                
                return uploadSuccessfull;
            }
            catch (Exception)
            {
                // Exceptions are swallowed without a message, so callers only see false.
                return uploadSuccessfull;
            }
        }

        /// <summary>
        /// Finds the device id by its Identification column, which is matched against the serial
        /// number. When none is found, it creates the device using the device type. Returns null
        /// after reporting any exception.
        /// </summary>
        private int? GetDeviceId(string serialNo, string devType)
        {
            string cmdText = "SELECT Id FROM Devices WHERE Identification = @SerialNumber";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.Add(new SqlParameter("@SerialNumber", serialNo));

                try
                {
                    myConnection.Open();

                    // ExecuteScalar returns null when no row matches, and the cast to int? keeps
                    // that null, which triggers device creation.
                    int? deviceDbId = (int?)myCommand.ExecuteScalar();
                    if (!deviceDbId.HasValue)
                    {
                        InfoMessage(string.Format("No device found. Creating new."));
                        // CreateNewDevice opens a second connection while this one is still open.
                        deviceDbId = CreateNewDevice(serialNo, devType);
                    }
                    return deviceDbId;
                }
                catch (Exception ex)
                {
                    InfoMessage(ex.Message);
                    return null;
                }
            }
        }

        /// <summary>
        /// Resolves or creates the device type first, then inserts the device with the
        /// identification in Name, Identification and SerialNo. Returns the new id, or null when
        /// the type cannot be resolved or the insert fails.
        /// </summary>
        private int? CreateNewDevice(string identification, string dtype)
        {
            int? deviceTypeId = GetDeviceTypeId(dtype);
            if (deviceTypeId.HasValue)
            {
                // The identity query runs in the same batch as the insert, so ExecuteScalar
                // returns the id generated by this insert.
                string cmdText = "INSERT INTO Devices (Name, Identification, Type, SerialNo) VALUES (@Name, @Ident, @Type, @Serial);" +
                                                 "SELECT CAST(scope_identity() AS int)";

                using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
                {
                    SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                    myCommand.Parameters.AddWithValue("@Name", identification);
                    myCommand.Parameters.AddWithValue("@Ident", identification);
                    myCommand.Parameters.AddWithValue("@Serial", identification);
                    myCommand.Parameters.Add("@Type", SqlDbType.Int);
                    myCommand.Parameters["@Type"].Value = deviceTypeId.Value;

                    try
                    {
                        myConnection.Open();
                        int? deviceId = (int?)myCommand.ExecuteScalar();

                        InfoMessage(string.Format("New device {0}, Id {1} created!", identification, deviceId));
                        return deviceId;
                    }
                    catch (Exception ex)
                    {
                        InfoMessage(string.Format("Error creating device: {0}.", ex.Message));
                        return null;
                    }
                }

            }
            // Reached only when GetDeviceTypeId returned null.
            InfoMessage(string.Format("Error creating new device. Device type not found."));
            return null;
            
        } 

        /// <summary>
        /// Get-or-insert for a device type keyed by its identifier string. Exceptions are reported
        /// and give null.
        /// </summary>
        private int? GetDeviceTypeId(string devtype)
        {
            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                string cmdText = "SELECT DeviceTypeId FROM DeviceTypes WHERE DeviceTypeIdentifier = @Type";

                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.Add(new SqlParameter("@Type", devtype));

                try
                {
                    myConnection.Open();
                    int? devTypeId = (int?)myCommand.ExecuteScalar();
                    if (!devTypeId.HasValue)
                        devTypeId = InsertDeviceType(devtype);
                    return devTypeId;
                }
                catch (Exception ex)
                {
                    InfoMessage(ex.Message);
                    return null;
                }
            }
        }

        /// <summary>
        /// Creates a device type whose description equals its identifier and whose IsDefault flag
        /// is false. Returns the new identity or null.
        /// </summary>
        private int? InsertDeviceType(string devtype)
        {
            string cmdText = "INSERT INTO DeviceTypes (DeviceTypeIdentifier, DeviceTypeDescription, IsDefault) VALUES (@Identifier, @Description, @Default);" +
                                       "SELECT CAST(scope_identity() AS int)";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.AddWithValue("@Identifier", devtype);
                myCommand.Parameters.AddWithValue("@Description", devtype);
                myCommand.Parameters.Add(new SqlParameter("@Default", SqlDbType.Bit));
                myCommand.Parameters["@Default"].Value = false;

                try
                {
                    myConnection.Open();
                    int? devTypeId = (int?)myCommand.ExecuteScalar();
                    return devTypeId;
                }
                catch (Exception ex)
                {
                    InfoMessage(string.Format("Error inserting device type: {0}", ex.InnerException));
                    return null;
                }
            }
        }

        /// <summary>
        /// Returns the location of the device's current assignment, meaning the link has no ValidTo
        /// and the device allows data upload. If several rows qualify, ExecuteScalar takes the
        /// first one the server returns.
        /// </summary>
        private int? GetUploadLocationId(int DeviceDbId)
        {
            string cmdText = "SELECT LocationId FROM LocationDevices AS LD " +
                            "JOIN Devices AS D ON D.Id = LD.DeviceId " +
                                  "WHERE LD.DeviceId = @DevId AND LD.ValidTo IS NULL AND D.DataUploadAllowed = @UploadAllowed";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.Add("@DevId", SqlDbType.Int);
                myCommand.Parameters["@DevId"].Value = DeviceDbId;
                myCommand.Parameters.Add("@UploadAllowed", SqlDbType.Bit);
                myCommand.Parameters["@UploadAllowed"].Value = true;

                try
                {
                    myConnection.Open();
                    return (int?)myCommand.ExecuteScalar();
                }
                catch (Exception ex)
                {
                    InfoMessage(ex.Message);
                    return null;
                }
            }
        }

        /// <summary>
        /// Used only by ImportMeasurements. Errors give null with no message.
        /// </summary>
        private int? GetUploadLocationById(int LocationId)
        {
            string cmdText = "SELECT Id FROM Locations WHERE Id = @LocId";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.Add("@LocId", SqlDbType.Int);
                myCommand.Parameters["@LocId"].Value = LocationId;

                try
                {
                    myConnection.Open();
                    return (int?)myCommand.ExecuteScalar();
                }
                catch
                {
                    return null;
                }
            }
        }

        /// <summary>
        /// Empties the staging table through its Truncate procedure and then bulk-copies the whole
        /// DataTable into it. Returns false when truncation fails or the copy throws. With no
        /// column mappings set, SqlBulkCopy maps columns by ordinal, so the DataTable's column
        /// order must match the destination table.
        /// </summary>
        private bool BulkInsertInDb(string destinationTableName, DataTable miqendata, int notifyAfter)
        {
            //first truncate destination table
            if (TruncateImportTable(destinationTableName))
            {
                using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
                {
                    try
                    {
                        myConnection.Open();

                        using (SqlBulkCopy copy = new SqlBulkCopy(myConnection))
                        {
                            copy.DestinationTableName = destinationTableName;
                            // Adding a null event delegate is harmless. Handlers attached to
                            // DbRowsInserted after this line are not picked up by this copy.
                            copy.SqlRowsCopied += DbRowsInserted;
                            // With 5000 and a 12000-row table, SqlRowsCopied fires after 5000 and
                            // after 10000 rows.
                            copy.NotifyAfter = notifyAfter;

                            // The timer covers only WriteToServer, not opening the connection.
                            Stopwatch timer = new Stopwatch();
                            timer.Start();
                            copy.WriteToServer(miqendata);
                            timer.Stop();

                            InfoMessage(string.Format("Bulk inserted {0} records into database in {1}.", miqendata.Rows.Count, timer.Elapsed));
                            return true;
                        }
                    }
                    catch (Exception ex)
                    {
                        InfoMessage(string.Format("Error bulk inserting into database: {0}", ex.Message));
                        return false;
                    }
                }
            }
            return false;
        }

        /// <summary>
        /// Runs a merge stored procedure with no command timeout and reports each row it returns as
        /// an action and a count. Returns false and reports the error on any exception.
        /// </summary>
        private bool MergeImportTable(string storedProcName)
        {
            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(storedProcName, myConnection);
                myCommand.CommandType = CommandType.StoredProcedure;
                myCommand.CommandTimeout = 0; //unlimited! (sometimes a large merge operation took more than 30sec)

                try
                {
                    Stopwatch timer = new Stopwatch();
                    timer.Start();

                    myConnection.Open();
                    // The timer is stopped once ExecuteReader returns, so the time spent reading
                    // the summary rows is not included.
                    SqlDataReader reader = myCommand.ExecuteReader();

                    timer.Stop();

                    // Each result row must have MergeAction and ActionCount columns. A missing
                    // column throws inside the try and turns the result into false.
                    while (reader.Read())
                        InfoMessage(reader["MergeAction"] + " " + reader["ActionCount"] + " rows.");

                    InfoMessage(string.Format("Finished merging import table in {0}.", timer.Elapsed));
                    return true;
                }
                catch (Exception ex)
                {
                    InfoMessage(string.Format("Error merging import: {0} {1}", ex.Message, ex.InnerException));
                    return false;
                }
            }
        }

        /// <summary>
        /// The procedure name is derived from the table name, so ResultsImport calls
        /// TruncateResultsImport and AlarmsImport calls TruncateAlarmsImport.
        /// </summary>
        private bool TruncateImportTable(string tableName)
        {
            string storedProcName = "Truncate" + tableName;

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(storedProcName, myConnection);
                myCommand.CommandType = CommandType.StoredProcedure;

                try
                {
                    myConnection.Open();
                    myCommand.ExecuteNonQuery();
                    InfoMessage(string.Format("Successfully truncated table {0}.", tableName));
                    return true;
                }
                catch (Exception ex)
                {
                    InfoMessage(string.Format("Error truncating table {0}: {1} {2}", tableName, ex.Message, ex.InnerException));
                    return false;
                }
            }
        }
                     
        /// <summary>
        /// Turns a wide recorder table into long rows of (point result id, UTC timestamp, value,
        /// status 0). Column 0 is the timestamp and every later column is one measured quantity.
        /// Each column caption is split into ident, unit and an optional number, which are resolved
        /// to database ids, creating them if missing. Columns that fail to resolve are skipped.
        /// Also writes each column's latest non-empty value to LastResults.
        /// </summary>
        private DataTable TransformMeasurementData(int locId, ImportSetting importSettings, DataTable miqenData)
        {
            DataView dataView = new DataView(miqenData);
            
            // The timestamp column is chosen by position, not by name.
            string tsColumnName = miqenData.Columns[0].ColumnName;
            if (tsColumnName == null)
            {
                InfoMessage(string.Format("Data transform error, can't find Timestamp column name."));
                return new DataTable();
            }
            
            DataTable resultsTable = new DataTable("ResultsTable");
            DataRow dr;
            
            // Columns are added in the order Id, Timestamp, Value, Status because the bulk copy
            // maps them to ResultsImport by ordinal.
            DataColumn colResultId = new DataColumn("Id", System.Type.GetType("System.Int32"));
            resultsTable.Columns.Add(colResultId);

            DataColumn colResultTimeStamp = new DataColumn("Timestamp", System.Type.GetType("System.DateTime"));
            resultsTable.Columns.Add(colResultTimeStamp);

            DataColumn colResultValue = new DataColumn("Value", System.Type.GetType("System.Double"));
            resultsTable.Columns.Add(colResultValue);

            DataColumn colStatus = new DataColumn("Status", System.Type.GetType("System.Int32"));
            resultsTable.Columns.Add(colStatus);
            
            // Grouping by caption keeps only the first column for each caption. For example,
            // captions A, B, A at ordinals 1, 2, 3 give ordinals 1 and 2, and column 3 is ignored.
            IEnumerable<int> indexList = from c in miqenData.Columns.Cast<DataColumn>()
                                         where c.Ordinal > 0
                                         group c by c.Caption into g
                                         select g.First().Ordinal;
            
            foreach (var dcOrdinal in indexList)
            {
                DataColumn dc = miqenData.Columns[dcOrdinal];
                InfoMessage(string.Format("Column datatype: {0}", dc.DataType.ToString()));
                InfoMessage(string.Format("Column {0} Name:{1} Caption:{2}", dc.Ordinal, dc.ColumnName, dc.Caption));
                
                // A caption with two line breaks gives three parts: ident, unit and a number. A
                // caption with no line break has no second part, so reading the unit below throws
                // and the import ends in the caller's catch.
                var dcd = Regex.Split(dc.Caption, @"\n");
                int rType = 0;
                // The third part is optional. TryParse leaves rType at 0 when the part is missing
                // or not numeric.
                if (dcd.Length>2 && dcd[2] != null)
                {
                    int.TryParse(dcd[2], out rType);
                }

                //Ident
                string identName = dcd[0];
                InfoMessage(identName);
                // rType is only used when a new ident or result type must be created. Existing
                // rows keep their stored values.
                int? IdentId = GetIdentId(identName, rType);
                InfoMessage("IdentId: " + IdentId);

                //Unit
                string unitName = dcd[1];
                InfoMessage(unitName);
                int? UnitId = GetUnitId(unitName);
                InfoMessage("UnitId: " + UnitId);

                //Result type
                if (IdentId.HasValue && UnitId.HasValue)
                {
                    int? ResultTypeId = GetResultTypeId(IdentId.Value,UnitId.Value,rType);
                    InfoMessage("RTId: " + ResultTypeId);

                    if (ResultTypeId.HasValue)
                    {

                        //Point results
                        int? PointResultId = GetPointResultId(locId, ResultTypeId.Value, importSettings.RecorderStorageInterval);
                        if (PointResultId.HasValue)
                        {
                            InfoMessage("PRId: " + PointResultId);

                            string[] selectColumns = new string[] { tsColumnName, dc.ColumnName };
                            // Projects just the timestamp and this value column, keeping duplicate
                            // rows because distinct is false.
                            DataTable colResults = dataView.ToTable("CurrentColumnResults", false, selectColumns);
                            
                            // Chooses the row with the latest timestamp whose value is not null.
                            // This assumes the value column holds doubles and the timestamp column
                            // holds DateTime values.
                            var lastValue = (from t in colResults.AsEnumerable()
                                            where t.Field<double?>(dc.ColumnName) != null
                                            orderby t.Field<DateTime>(tsColumnName) descending
                                            select t).FirstOrDefault();
                            
                            // Written once per column before any staging rows exist.
                            if (lastValue != null)
                                InsertLastResult(PointResultId.Value, TimeZoneInfo.ConvertTimeToUtc(lastValue.Field<DateTime>(tsColumnName), importSettings.DeviceTimeZone) , lastValue.Field<double>(dc.ColumnName));

                            foreach (DataRow row in colResults.Rows)
                            {
                                var rowItemValue = row[dc.ColumnName];
                                // Empty cells produce no row, so a column with only empty cells
                                // adds nothing to the result.
                                if(rowItemValue!=DBNull.Value)
                                {
                                    dr = resultsTable.NewRow();
                                    dr["Id"] = PointResultId;
                                    // Local device time is converted to UTC with the device zone.
                                    // A time that falls in the zone's skipped hour makes
                                    // ConvertTimeToUtc throw, which ends the import in the
                                    // caller's catch.
                                    dr["Timestamp"] = TimeZoneInfo.ConvertTimeToUtc(row.Field<DateTime>(tsColumnName), importSettings.DeviceTimeZone);
                                    dr["Value"] = rowItemValue;
                                    dr["Status"] = 0;
                                    resultsTable.Rows.Add(dr);
                                }                               
                            }
                        }
                    }
                }
            }
            
            return resultsTable;
        }

        /// <summary>
        /// Maps each alarm number to a LocationAlarmSetting that carries the device, location and
        /// result type ids. Alarm 255 is forced to the PowerOff ident and STAT_ALM unit with zeroed
        /// condition, limit and thermal function, and this change is made on the caller's objects.
        /// Settings whose lookups fail are omitted, and callers detect this by comparing counts.
        /// </summary>
        private Dictionary<byte, LocationAlarmSetting> TransformAlarmSettings(int devId,int locId, Dictionary<byte,AlarmSetting> alarmSettings)
        {
            Dictionary<byte, LocationAlarmSetting> locaSettings = new Dictionary<byte, LocationAlarmSetting>();

            foreach(KeyValuePair<byte,AlarmSetting> aSetting in alarmSettings)
            {
                if (aSetting.Key == 255)
                {
                    aSetting.Value.AlarmIdent = "PowerOff";
                    aSetting.Value.AlarmUnit = "STAT_ALM";
                    aSetting.Value.ThermalFunction = 0;
                    aSetting.Value.Condition = 0;
                    aSetting.Value.Limit = 0;
                }

                //Idents - get Ident id from database based on alarm identificator
                int? IdentId = GetIdentId(aSetting.Value.AlarmIdent);
                InfoMessage("IdentId: " + IdentId);

                //Units
                int? UnitId = GetUnitId(aSetting.Value.AlarmUnit);
                InfoMessage("UnitId: " + UnitId);

                if (IdentId.HasValue && UnitId.HasValue)
                {
                    // Called without an operation, so a result type created here gets operation 0.
                    int? ResultTypeId = GetResultTypeId(IdentId.Value, UnitId.Value);
                    InfoMessage("RTId: " + ResultTypeId);

                    if (ResultTypeId.HasValue)
                    {
                        //ResultTypeId i LocationId na AlarmSettings
                        LocationAlarmSetting locaSetting = new LocationAlarmSetting(aSetting.Value);
                        locaSetting.DeviceId = devId;
                        locaSetting.LocationId = locId;
                        locaSetting.ResultTypeId = ResultTypeId.Value;
                        locaSetting.Num = aSetting.Key;
                        // Keys come from the source dictionary, so Add cannot meet a duplicate.
                        locaSettings.Add(aSetting.Key, locaSetting);
                    }
                }
            }

            return locaSettings;
        }

        /// <summary>
        /// Expands recorder alarm rows into staging rows for AlarmsImport, with timestamps
        /// converted to UTC. Each input row needs Alarm, EndStatus, Start and End columns and
        /// produces zero, one or two output rows. Id is left empty on every row.
        /// </summary>
        private DataTable TransformAlarmData(Dictionary<byte, LocationAlarmSetting> laSettings, DataTable miqenData, TimeZoneInfo timeZone)
        {
            DataTable alarmsTable = new DataTable("AlarmsTable");
            DataRow dr;
            
            // The thirteen columns are added in this order because the bulk copy maps them to
            // AlarmsImport by ordinal.
            DataColumn colId = new DataColumn("Id", System.Type.GetType("System.Int32"));
            alarmsTable.Columns.Add(colId);

            DataColumn colDeviceId = new DataColumn("DeviceId", System.Type.GetType("System.Int32"));
            alarmsTable.Columns.Add(colDeviceId);

            DataColumn colLocationId = new DataColumn("LocationId", System.Type.GetType("System.Int32"));
            alarmsTable.Columns.Add(colLocationId);

            DataColumn colResultTypeId = new DataColumn("ResultTypeId", System.Type.GetType("System.Int32"));
            alarmsTable.Columns.Add(colResultTypeId);

            DataColumn colTimestamp = new DataColumn("Timestamp", System.Type.GetType("System.DateTime"));
            alarmsTable.Columns.Add(colTimestamp);

            DataColumn colValue = new DataColumn("Value", System.Type.GetType("System.Single"));
            alarmsTable.Columns.Add(colValue);
            
            DataColumn colConditionValue = new DataColumn("ConditionValue", System.Type.GetType("System.Single"));
            alarmsTable.Columns.Add(colConditionValue);

            DataColumn colTFunction = new DataColumn("TFunction", System.Type.GetType("System.Int16"));
            alarmsTable.Columns.Add(colTFunction);

            DataColumn colNum = new DataColumn("Num", System.Type.GetType("System.Int16"));
            alarmsTable.Columns.Add(colNum);

            DataColumn colStatus = new DataColumn("Status", System.Type.GetType("System.Int16"));
            alarmsTable.Columns.Add(colStatus);

            DataColumn colCondition = new DataColumn("Condition", System.Type.GetType("System.Int16"));
            alarmsTable.Columns.Add(colCondition);

            DataColumn colDuration = new DataColumn("Duration", System.Type.GetType("System.Int64")) { AllowDBNull = true };
            alarmsTable.Columns.Add(colDuration);

            DataColumn colIsPlanned = new DataColumn("IsPlanned", System.Type.GetType("System.Boolean")) { AllowDBNull = true };
            alarmsTable.Columns.Add(colIsPlanned);

            // Rows without an alarm number, without a matching setting or without an EndStatus are
            // skipped, each with a message.
            foreach (var imDataRow in miqenData.Rows)
            {
                if (((DataRow)imDataRow)["Alarm"] != DBNull.Value)
                {
                    byte alarmNum = ((DataRow)imDataRow).Field<byte>("Alarm");

                    // Dictionary keys are unique, so at most one setting matches and
                    // SingleOrDefault cannot throw here.
                    LocationAlarmSetting laSetting = laSettings.Where(al => al.Key == alarmNum).Select(al => al.Value).SingleOrDefault();

                    if (laSetting != null)
                    {
                        //start end ili start i false s duration ili true - start
                        if (((DataRow)imDataRow)["EndStatus"] != DBNull.Value)
                        {
                            bool endStatus = ((DataRow)imDataRow).Field<bool>("EndStatus");
                            // True means the alarm has ended, which produces a start row when
                            // Start is present and always an end row. False means it is still
                            // active, which produces only a start row.
                            if (endStatus)
                            {
                                //Inserting StartValue
                                if (((DataRow)imDataRow)["Start"] != DBNull.Value)
                                {
                                    dr = alarmsTable.NewRow();
                                    dr["DeviceId"] = laSetting.DeviceId;
                                    dr["LocationId"] = laSetting.LocationId;
                                    dr["ResultTypeId"] = laSetting.ResultTypeId;
                                    dr["Timestamp"] = TimeZoneInfo.ConvertTimeToUtc(((DataRow)imDataRow).Field<DateTime>("Start"), timeZone);
                                    dr["Value"] = 0;
                                    dr["ConditionValue"] = laSetting.Limit;
                                    dr["TFunction"] = laSetting.ThermalFunction;
                                    // Alarm 255 is stored as number 0 and told apart by its
                                    // status: PowerFail and PowerOn instead of On and Off.
                                    dr["Num"] = alarmNum != 255 ? alarmNum : 0;
                                    dr["Status"] = alarmNum == 255 ? AlarmValueStatus.AlarmPowerFail : AlarmValueStatus.AlarmOn;
                                    dr["Condition"] = laSetting.Condition;
                                    alarmsTable.Rows.Add(dr);
                                }

                                //Inserting endValue
                                dr = alarmsTable.NewRow();
                                dr["DeviceId"] = laSetting.DeviceId;
                                dr["LocationId"] = laSetting.LocationId;
                                dr["ResultTypeId"] = laSetting.ResultTypeId;
                                // When End is empty, the end row uses the Start time as its
                                // timestamp. If Start is also empty, Field<DateTime> on a null
                                // value throws.
                                dr["Timestamp"] = ((DataRow)imDataRow)["End"] != DBNull.Value ? TimeZoneInfo.ConvertTimeToUtc(((DataRow)imDataRow).Field<DateTime>("End"), timeZone) : TimeZoneInfo.ConvertTimeToUtc(((DataRow)imDataRow).Field<DateTime>("Start"), timeZone);
                                dr["Value"] = 0;
                                dr["ConditionValue"] = laSetting.Limit;
                                dr["TFunction"] = laSetting.ThermalFunction;
                                dr["Num"] = alarmNum != 255 ? alarmNum : 0;
                                dr["Status"] = alarmNum == 255 ? AlarmValueStatus.AlarmPowerOn : AlarmValueStatus.AlarmOff;
                                dr["Condition"] = laSetting.Condition;
                                // Duration is in seconds and is taken after both times are
                                // converted to UTC, so a span across a clock change counts real
                                // elapsed time. For example, a start at 10:00:00 and an end at
                                // 10:02:30 on the same offset give 150. The value is null unless
                                // both Start and End are present.
                                dr["Duration"] = ((DataRow)imDataRow)["Start"] != DBNull.Value && ((DataRow)imDataRow)["End"] != DBNull.Value ? (TimeZoneInfo.ConvertTimeToUtc(((DataRow)imDataRow).Field<DateTime>("End"), timeZone) - TimeZoneInfo.ConvertTimeToUtc(((DataRow)imDataRow).Field<DateTime>("Start"), timeZone)).TotalSeconds : (object)DBNull.Value;
                                alarmsTable.Rows.Add(dr);
                            }
                            else
                            {
                                //Alarm started if there is a Start value
                                if (((DataRow)imDataRow)["Start"] != DBNull.Value)
                                {
                                    //Inserting start value and mark in the AlarmSettings start of alarm
                                    dr = alarmsTable.NewRow();
                                    dr["DeviceId"] = laSetting.DeviceId;
                                    dr["LocationId"] = laSetting.LocationId;
                                    dr["ResultTypeId"] = laSetting.ResultTypeId;
                                    dr["Timestamp"] = TimeZoneInfo.ConvertTimeToUtc(((DataRow)imDataRow).Field<DateTime>("Start"), timeZone);
                                    dr["Value"] = 0;
                                    dr["ConditionValue"] = laSetting.Limit;
                                    dr["TFunction"] = laSetting.ThermalFunction;
                                    dr["Num"] = alarmNum != 255 ? alarmNum : 0;
                                    dr["Status"] = alarmNum == 255 ? AlarmValueStatus.AlarmPowerFail : AlarmValueStatus.AlarmOn;
                                    dr["Condition"] = laSetting.Condition;
                                    alarmsTable.Rows.Add(dr);
                                }
                            }
                        }
                        else
                        {
                            InfoMessage("Can't import alarm, EndStatus missing!");
                        }
                    }
                    else
                    {
                        InfoMessage("Alarm setting not found!");
                    }
                }
                else
                {
                    InfoMessage("Alarm setting missing!");
                }
            }
            return alarmsTable;
        }

        /// <summary>
        /// For each resolved alarm number, picks the input row that LastOrDefault returns, which
        /// becomes the source for that alarm's LastAlarms entry. Alarm numbers with no input rows
        /// are left out.
        /// </summary>
        private Dictionary<LocationAlarmSetting, DataRow> TransformLastAlarmsData(Dictionary<byte, LocationAlarmSetting> localarmSetting, DataTable miqenData)
        {
            Dictionary<LocationAlarmSetting, DataRow> lastDateRow = new Dictionary<LocationAlarmSetting, DataRow>();
            foreach (KeyValuePair<byte, LocationAlarmSetting> askvp in localarmSetting)
            {
                // LastOrDefault takes the last matching row in table order, not the one with the
                // latest timestamp. Field<byte?> reads an empty Alarm cell as null, so such rows
                // never match.
                var t = miqenData.AsEnumerable().Where(al => al.Field<byte?>("Alarm") == askvp.Key).LastOrDefault();
                if(t!=null)
                    lastDateRow.Add(askvp.Value, t);
            }
            return lastDateRow;
        }

        /// <summary>
        /// Get-or-insert for an ident by name. identType is passed on only when a new ident is
        /// created. Any exception gives null with no message.
        /// </summary>
        private int? GetIdentId(string identName, int identType = 0)
        {
            string cmdText = "SELECT Id FROM Idents WHERE Name = @Name";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.AddWithValue("@Name", identName);

                try
                {
                    myConnection.Open();
                    int? identId = (int?)myCommand.ExecuteScalar();
                    if (identId.HasValue)
                        return identId;
                    identId = InsertNewIdent(identName, identType);
                    return identId;
                }
                catch (Exception)
                {
                    return null;
                }
            }
        }

        /// <summary>
        /// Creates an ident whose description equals its name. Returns the new identity or null.
        /// </summary>
        private int? InsertNewIdent(string identName, int viewType)
        {
            string cmdText = "INSERT INTO Idents (Name, Description, ViewTypeId) VALUES (@Name, @Description, @ViewTypeId);" +
                                "SELECT CAST(scope_identity() AS int)";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.AddWithValue("@Name", identName);
                myCommand.Parameters.AddWithValue("@Description", identName);
                myCommand.Parameters.AddWithValue("@ViewTypeId", viewType);

                try
                {
                    myConnection.Open();
                    int? identId = (int?)myCommand.ExecuteScalar();
                    return identId;
                }
                catch (Exception)
                {
                    return null;
                }
            }
        }
        
        /// <summary>
        /// Get-or-insert for a unit by name. Any exception gives null with no message.
        /// </summary>
        private int? GetUnitId(string unitName)
        {
            string cmdText = "SELECT Id FROM Units WHERE Name = @Name";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.AddWithValue("@Name", unitName);

                try
                {
                    myConnection.Open();
                    int? unitId = (int?)myCommand.ExecuteScalar();
                    if (unitId.HasValue)
                        return unitId;
                    unitId = InsertNewUnit(unitName);
                    return unitId;
                }
                catch (Exception)
                {
                    return null;
                }
            }
        }

        /// <summary>
        /// Creates a unit whose description equals its name. Returns the new identity or null.
        /// </summary>
        private int? InsertNewUnit(string unitName)
        {
            string cmdText = "INSERT INTO Units (Name, Description) VALUES (@Name, @Description);" +
                                    "SELECT CAST(scope_identity() AS int)";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.AddWithValue("@Name", unitName);
                myCommand.Parameters.AddWithValue("@Description", unitName);

                try
                {
                    myConnection.Open();
                    int? unitId = (int?)myCommand.ExecuteScalar();
                    return unitId;
                }
                catch (Exception)
                {
                    return null;
                }
            }
        }

        /// <summary>
        /// Finds the result type for an ident and unit pair. An existing one that belongs to no
        /// group is added to the default group, and failing that returns null. When none exists,
        /// one is created with rtOperation, and InsertNewResultType puts it in the default group.
        /// </summary>
        private int? GetResultTypeId(int identId, int unitId, int rtOperation=0)
        {
            string cmdText = "SELECT Id FROM ResultTypes WHERE IdentId = @IdentId AND UnitId = @UnitId";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);

                myCommand.Parameters.Add("@IdentId", SqlDbType.Int);
                myCommand.Parameters["@IdentId"].Value = identId;
                myCommand.Parameters.Add("@UnitId", SqlDbType.Int);
                myCommand.Parameters["@UnitId"].Value = unitId;
                                
                try
                {
                    myConnection.Open();
                    int? resultTypeId = (int?)myCommand.ExecuteScalar();
                    if (resultTypeId.HasValue)
                    {
                        // Any group membership counts. The default group is only used when the
                        // result type has none.
                        if (!IsResultTypeInGroup(resultTypeId.Value))
                            if (!AddResultTypeToDefaultGroup(resultTypeId.Value))
                                return null;
                        return resultTypeId;
                    }
                    resultTypeId = InsertNewResultType(identId, unitId, rtOperation);
                    return resultTypeId;
                }
                catch (Exception ex)
                {
                    InfoMessage(string.Format("Error getting ResultType: {0} {1}", ex.Message, ex.InnerException));
                    return null;
                }
            }
        }

        /// <summary>
        /// Inserts the result type and then adds it to the default group. If the group step fails
        /// it returns null although the ResultTypes row remains. The next GetResultTypeId call then
        /// finds that row and retries the group step.
        /// </summary>
        private int? InsertNewResultType(int identId, int unitId, int viewOperation)
        {
            string cmdText = "INSERT INTO ResultTypes (IdentId, UnitId, ResultViewOperationId) VALUES (@IdentId, @UnitId, @ResultViewOperationId);" +
                                    "SELECT CAST(scope_identity() AS int)";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);

                myCommand.Parameters.Add("@IdentId", SqlDbType.Int);
                myCommand.Parameters["@IdentId"].Value = identId;
                myCommand.Parameters.Add("@UnitId", SqlDbType.Int);
                myCommand.Parameters["@UnitId"].Value = unitId;
                myCommand.Parameters.Add("@ResultViewOperationId", SqlDbType.Int);
                myCommand.Parameters["@ResultViewOperationId"].Value = viewOperation;

                try
                {
                    myConnection.Open();
                    int? resultTypeId = (int?)myCommand.ExecuteScalar();
                    if (resultTypeId.HasValue && !AddResultTypeToDefaultGroup(resultTypeId.Value))
                        return null;
                    return resultTypeId;
                }
                catch (Exception ex)
                {
                    InfoMessage(string.Format("Error inserting new result type: {0} {1}", ex.Message, ex.InnerException));
                    return null;
                }
            }
        }

        /// <summary>
        /// Returns true when the result type belongs to at least one group. A query error returns
        /// false, which leads the caller to attempt a group insert.
        /// </summary>
        private bool IsResultTypeInGroup(int rtId)
        {
            string cmdText = "SELECT IdentGroupId FROM IdentGroupMembers WHERE ResultTypeId = @RTId";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.Add("@RTId", SqlDbType.Int);
                myCommand.Parameters["@RTId"].Value = rtId;

                try
                {
                    myConnection.Open();
                    int? rtInGroup = (int?)myCommand.ExecuteScalar();
                    if (rtInGroup == null)
                        return false;
                    return true;
                }
                catch (Exception ex)
                {
                    InfoMessage(string.Format("Error checking if ResultType is in Group: {0} {1}", ex.Message, ex.InnerException));
                    return false;
                }
            }
        }

        /// <summary>
        /// Looks up the default group by its fixed name. The rtId argument is not used by the
        /// query.
        /// </summary>
        private int? GetDefaultResultTypeGroup(int rtId)
        {
            string cmdText = "SELECT IdentGroupId FROM IdentGroups WHERE Name = @GroupName";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.Add("@GroupName", SqlDbType.VarChar);
                myCommand.Parameters["@GroupName"].Value = @"*";

                try
                {
                    myConnection.Open();
                    int? groupId = (int?)myCommand.ExecuteScalar();
                    return groupId;
                }
                catch (Exception ex)
                {
                    InfoMessage(string.Format("Error getting default ResultType group: {0} {1}", ex.Message, ex.InnerException));
                    return null;
                }
            }
        }

        /// <summary>
        /// Returns false when the default group does not exist or the membership insert throws.
        /// GetResultTypeId and InsertNewResultType treat that as a failed lookup.
        /// </summary>
        private bool AddResultTypeToDefaultGroup(int rtId)
        {
            int? defGroupId = GetDefaultResultTypeGroup(rtId);
            if (defGroupId.HasValue)
            {
                string cmdText = "INSERT INTO IdentGroupMembers (IdentGroupId, ResultTypeId) VALUES (@GroupId, @RTId)";

                using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
                {
                    SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                    myCommand.Parameters.Add("@GroupId", SqlDbType.Int);
                    myCommand.Parameters["@GroupId"].Value = defGroupId;
                    myCommand.Parameters.Add("@RTId", SqlDbType.Int);
                    myCommand.Parameters["@RTId"].Value = rtId;

                    try
                    {
                        myConnection.Open();
                        myCommand.ExecuteNonQuery();
                        return true;
                    }
                    catch (Exception ex)
                    {
                        InfoMessage(string.Format("Error adding ResultType to default group: {0} {1}", ex.Message, ex.InnerException));
                        return false;
                    }
                }
            }
            return false;
        }

        /// <summary>
        /// Get-or-insert for a point result keyed by location, result type and storage interval.
        /// The interval is sent as a Real, so 60 is sent as 60.0. Any exception gives null with no
        /// message.
        /// </summary>
        private int? GetPointResultId(int locId, int rtId, int tInt)
        {
            string cmdText = "SELECT Id FROM PointResults WHERE LocationId = @LocationId AND ResultTypeId = @RTId AND Tint = @Tint";
            
            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.Add("@LocationId", SqlDbType.Int);
                myCommand.Parameters["@LocationId"].Value = locId;
                myCommand.Parameters.Add("@RTId", SqlDbType.Int);
                myCommand.Parameters["@RTId"].Value = rtId;
                myCommand.Parameters.Add("@Tint", SqlDbType.Real);
                myCommand.Parameters["@Tint"].Value = tInt;

                try
                {
                    myConnection.Open();
                    int? pointResId = (int?)myCommand.ExecuteScalar();
                    if (pointResId.HasValue)
                        return pointResId;
                    pointResId = InsertNewPointResult(locId, rtId, tInt);
                    return pointResId;
                }
                catch (Exception)
                {
                    return null;
                }
            }
        }

        /// <summary>
        /// Creates the point result with the same three key values and returns its identity or
        /// null.
        /// </summary>
        private int? InsertNewPointResult(int locId, int rtId, int tInt)
        {
            string cmdText = "INSERT INTO PointResults (LocationId, ResultTypeId, Tint) VALUES (@LocationId, @RTId, @Tint);" +
                                    "SELECT CAST(scope_identity() AS int)";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                myCommand.Parameters.Add("@LocationId", SqlDbType.Int);
                myCommand.Parameters["@LocationId"].Value = locId;
                myCommand.Parameters.Add("@RTId", SqlDbType.Int);
                myCommand.Parameters["@RTId"].Value = rtId;
                myCommand.Parameters.Add("@Tint", SqlDbType.Real);
                myCommand.Parameters["@Tint"].Value = tInt;

                try
                {
                    myConnection.Open();
                    int? pointResId = (int?)myCommand.ExecuteScalar();
                    return pointResId;
                }
                catch (Exception)
                {
                    return null;
                }
            }
        }

        /// <summary>
        /// Upserts one LastAlarms row per alarm from its last input row. The key includes
        /// timestamp, number and status, so a new event time adds a row instead of replacing the
        /// old one. Ended alarms write an end row with a duration, and active alarms write a start
        /// row. Errors only produce messages.
        /// </summary>
        private void InsertLastAlarms(Dictionary<LocationAlarmSetting, DataRow> lastAlarms, TimeZoneInfo timeZone)
        {            
            foreach(KeyValuePair<LocationAlarmSetting, DataRow> d in lastAlarms)
            {
                using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
                {
                    //If it has an end, insert ended alarm
                    if (d.Value["EndStatus"] != DBNull.Value)
                    {
                        SqlCommand myCommand;
                        bool endStatus = d.Value.Field<bool>("EndStatus");
                        if (endStatus)
                        {
                            string cmdText = @"IF NOT EXISTS (SELECT TOP 1 1 FROM LastAlarms WHERE DeviceId = @DeviceId AND LocationId = @LocationId AND ResultTypeId = @ResultTypeId AND Timestamp = @Timestamp AND Num = @Num AND Status = @Status) 
                            INSERT INTO LastAlarms (DeviceId, LocationId, ResultTypeId, Timestamp, Value, ConditionValue, TFunction, Num, Status, Condition, Duration) 
                            VALUES (@DeviceId, @LocationId, @ResultTypeId, @Timestamp, @Value, @ConditionValue, @TFunction, @Num, @Status, @Condition, @Duration) 
                            ELSE
                            UPDATE LastAlarms SET Value = @Value, ConditionValue = @ConditionValue, TFunction = @TFunction, Condition = @Condition, Duration = @Duration WHERE DeviceId = @DeviceId AND LocationId = @LocationId AND ResultTypeId = @ResultTypeId AND Timestamp = @Timestamp AND Num = @Num AND Status = @Status";
                            myCommand = new SqlCommand(cmdText, myConnection);
                            myCommand.Parameters.Add("@DeviceId", SqlDbType.Int);
                            myCommand.Parameters["@DeviceId"].Value = d.Key.DeviceId;
                            myCommand.Parameters.Add("@LocationId", SqlDbType.Int);
                            myCommand.Parameters["@LocationId"].Value = d.Key.LocationId;
                            myCommand.Parameters.Add("@ResultTypeId", SqlDbType.Int);
                            myCommand.Parameters["@ResultTypeId"].Value = d.Key.ResultTypeId;
                            myCommand.Parameters.Add("@Timestamp", SqlDbType.DateTime2);
                            // Uses the same timestamp rule as the end rows in TransformAlarmData:
                            // End in UTC, or Start when End is empty.
                            myCommand.Parameters["@Timestamp"].Value = d.Value["End"] != DBNull.Value ? TimeZoneInfo.ConvertTimeToUtc(d.Value.Field<DateTime>("End"), timeZone) : TimeZoneInfo.ConvertTimeToUtc(d.Value.Field<DateTime>("Start"), timeZone);
                            myCommand.Parameters.Add("@Value", SqlDbType.Float);
                            myCommand.Parameters["@Value"].Value = 0;
                            myCommand.Parameters.Add("@ConditionValue", SqlDbType.Float);
                            myCommand.Parameters["@ConditionValue"].Value = d.Key.Limit;
                            myCommand.Parameters.Add("@TFunction", SqlDbType.TinyInt);
                            myCommand.Parameters["@TFunction"].Value = d.Key.ThermalFunction;
                            myCommand.Parameters.Add("@Num", SqlDbType.TinyInt);
                            // Alarm 255 is stored as number 0 with PowerOn status, matching the
                            // staging end rows.
                            myCommand.Parameters["@Num"].Value = d.Key.Num != 255 ? d.Key.Num : 0;
                            myCommand.Parameters.Add("@Status", SqlDbType.SmallInt);
                            myCommand.Parameters["@Status"].Value = d.Key.Num == 255 ? AlarmValueStatus.AlarmPowerOn : AlarmValueStatus.AlarmOff;
                            myCommand.Parameters.Add("@Condition", SqlDbType.TinyInt);
                            myCommand.Parameters["@Condition"].Value = d.Key.Condition;
                            myCommand.Parameters.Add("@Duration", SqlDbType.Int);
                            myCommand.Parameters["@Duration"].IsNullable = true;
                            // The value is null unless both Start and End exist. Otherwise it is
                            // the UTC difference in seconds.
                            myCommand.Parameters["@Duration"].Value = d.Value["Start"] != DBNull.Value && d.Value["End"] != DBNull.Value ? (object)(TimeZoneInfo.ConvertTimeToUtc(d.Value.Field<DateTime>("End"), timeZone) - TimeZoneInfo.ConvertTimeToUtc(d.Value.Field<DateTime>("Start"), timeZone)).TotalSeconds : DBNull.Value;
                        }
                        else
                        {
                            if (d.Value["Start"] != DBNull.Value)
                            {
                                string cmdText = @"IF NOT EXISTS (SELECT TOP 1 1 FROM LastAlarms WHERE DeviceId = @DeviceId AND LocationId = @LocationId AND ResultTypeId = @ResultTypeId AND Timestamp = @Timestamp AND Num = @Num AND Status = @Status) 
                            INSERT INTO LastAlarms (DeviceId, LocationId, ResultTypeId, Timestamp, Value, ConditionValue, TFunction, Num, Status, Condition) 
                            VALUES (@DeviceId, @LocationId, @ResultTypeId, @Timestamp, @Value, @ConditionValue, @TFunction, @Num, @Status, @Condition) 
                            ELSE
                            UPDATE LastAlarms SET Value = @Value, ConditionValue = @ConditionValue, TFunction = @TFunction, Condition = @Condition WHERE DeviceId = @DeviceId AND LocationId = @LocationId AND ResultTypeId = @ResultTypeId AND Timestamp = @Timestamp AND Num = @Num AND Status = @Status";
                                myCommand = new SqlCommand(cmdText, myConnection);
                                myCommand.Parameters.Add("@DeviceId", SqlDbType.Int);
                                myCommand.Parameters["@DeviceId"].Value = d.Key.DeviceId;
                                myCommand.Parameters.Add("@LocationId", SqlDbType.Int);
                                myCommand.Parameters["@LocationId"].Value = d.Key.LocationId;
                                myCommand.Parameters.Add("@ResultTypeId", SqlDbType.Int);
                                myCommand.Parameters["@ResultTypeId"].Value = d.Key.ResultTypeId;
                                myCommand.Parameters.Add("@Timestamp", SqlDbType.DateTime2);
                                myCommand.Parameters["@Timestamp"].Value = TimeZoneInfo.ConvertTimeToUtc(d.Value.Field<DateTime>("Start"), timeZone);
                                myCommand.Parameters.Add("@Value", SqlDbType.Float);
                                myCommand.Parameters["@Value"].Value = 0;
                                myCommand.Parameters.Add("@ConditionValue", SqlDbType.Float);
                                myCommand.Parameters["@ConditionValue"].Value = d.Key.Limit;
                                myCommand.Parameters.Add("@TFunction", SqlDbType.TinyInt);
                                myCommand.Parameters["@TFunction"].Value = d.Key.ThermalFunction;
                                myCommand.Parameters.Add("@Num", SqlDbType.TinyInt);
                                myCommand.Parameters["@Num"].Value = d.Key.Num != 255 ? d.Key.Num : 0;
                                myCommand.Parameters.Add("@Status", SqlDbType.SmallInt);
                                // An active alarm 255 is stored with PowerFail status, matching
                                // the staging start rows.
                                myCommand.Parameters["@Status"].Value = d.Key.Num == 255 ? AlarmValueStatus.AlarmPowerFail : AlarmValueStatus.AlarmOn;
                                myCommand.Parameters.Add("@Condition", SqlDbType.TinyInt);
                                myCommand.Parameters["@Condition"].Value = d.Key.Condition;
                            }
                            else
                            {
                                InfoMessage(string.Format("Can't insert Active Last Alarm without start time!"));
                                // continue leaves the using block, so the unopened connection is
                                // disposed and no command runs for this alarm.
                                continue;
                            }
                        }

                        try
                        {
                            myConnection.Open();
                            // A failure on one alarm is reported and the loop moves on to the
                            // next.
                            int ret = myCommand.ExecuteNonQuery();
                        }
                        catch (Exception ex)
                        {
                            InfoMessage(string.Format("Last alarm not inserted: {0} {1}", ex.Message, ex.InnerException));
                        }                        
                    }
                    else
                    {
                        InfoMessage(string.Format("Can't insert Last Alarm, EndStatus missing!"));
                    }
                }
            }
        }

        /// <summary>
        /// Upserts the latest value of one point result keyed only by its id, so each call replaces
        /// the stored timestamp and value. Status is always 0. Errors are reported and not
        /// rethrown.
        /// </summary>
        private void InsertLastResult(int prId, DateTime timeStamp, double resultValue)
        {
            string cmdText = @"IF NOT EXISTS (SELECT TOP 1 1 FROM LastResults WHERE Id = @Id) 
                                INSERT INTO LastResults (Id, Timestamp, Value, Status) VALUES (@Id, @Timestamp, @Value, @Status)
                                ELSE
                                UPDATE LastResults SET Timestamp = @Timestamp, Value = @Value, Status = @Status WHERE Id = @Id ";

            using (SqlConnection myConnection = new SqlConnection(connStr.ConnectionString))
            {
                SqlCommand myCommand = new SqlCommand(cmdText, myConnection);
                
                myCommand.Parameters.Add("@Id", SqlDbType.Int);
                myCommand.Parameters["@Id"].Value = prId;
                myCommand.Parameters.Add("@Timestamp", SqlDbType.DateTime);
                myCommand.Parameters["@Timestamp"].Value = timeStamp;
                myCommand.Parameters.Add("@Value", SqlDbType.Float);
                myCommand.Parameters["@Value"].Value = resultValue;
                myCommand.Parameters.Add("@Status", SqlDbType.Int);
                myCommand.Parameters["@Status"].Value = 0;

                try
                {
                    myConnection.Open();
                    myCommand.ExecuteNonQuery();
                }
                catch (Exception ex)
                {
                    InfoMessage(string.Format("Last result not inserted: {0} {1}", ex.Message, ex.InnerException));
                }
            }
        }

        /// <summary>
        /// Status codes written to the Status column of staging and LastAlarms rows. Ordinary
        /// alarms use On and Off, and alarm 255 uses PowerFail and PowerOn.
        /// </summary>
        enum AlarmValueStatus : byte
        {
            AlarmOff = 0,
            AlarmOn = 1,
            AlarmPowerFail = 2,
            AlarmPowerOn = 3,
            AlarmUnknown = 99
        }

        /// <summary>
        /// An AlarmSetting extended with the database ids that the alarm methods need. Num keeps
        /// the original alarm number, including 255, and the write methods map it to 0 when
        /// storing.
        /// </summary>
        private class LocationAlarmSetting : AlarmSetting
        {
            public LocationAlarmSetting(AlarmSetting alarmSetting)
            {
                this.AlarmIdent = alarmSetting.AlarmIdent;
                this.AlarmUnit = alarmSetting.AlarmUnit;
                this.Condition = alarmSetting.Condition;
                this.Limit = alarmSetting.Limit;
                this.ThermalFunction = alarmSetting.ThermalFunction;
            }

            public int DeviceId { get; set; }
            public int LocationId { get; set; }
            public int ResultTypeId { get; set; }
            public byte Num { get; set; }
        } 
    }
}

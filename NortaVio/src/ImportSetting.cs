/*
 * Data holders with no behavior or validation: one class keeps device, time-zone, location and
 * storage-interval settings, and it holds alarm settings in a dictionary keyed by a byte.
 */
namespace NortaVio
{
    using System;
    using System.Collections.Generic;

    public class AlarmSetting
    {
        public string AlarmIdent { get; set; }
        public string AlarmUnit { get; set; }
        public byte Condition { get; set; }
        public double Limit { get; set; }
        public byte ThermalFunction { get; set; }
    }

    public class ImportSetting
    {
        public int RecorderStorageInterval { get; set; }
        public string DeviceSerialNumber { get; set; }
        public string DeviceType { get; set; }
        public TimeZoneInfo DeviceTimeZone { get; set; }
        public int LocationId { get; set; }
        /// <summary>
        /// Starts as null, so a caller must assign a dictionary before adding alarms; each byte key
        /// holds at most one alarm setting.
        /// </summary>
        public Dictionary<byte, AlarmSetting> AlarmSettings { get; set; }
    }

}

/*
 * Record keeps one name string and reads a trigger label and a trigger time from fixed character
 * positions in it. Write methods create or overwrite ".cfg" and ".dat" text files in a destination
 * folder. The file's base name is the record's name, or a name passed to the call, and RemoveCFG
 * deletes the ".cfg" file the same way. DownloadEventArgs carries a percentage value for event
 * handlers.
 */
#region Using Directives

using System;
using System.IO;

#endregion
namespace Oscillography
{
    public class Record
    {
        public int Samples;
        public int SampleTime;
        public int Channels;
        public int Analogchannels;
        public int Digitalchannels;
        /// <summary>
        /// Set once by the constructor; both trigger properties and the file methods without a name
        /// argument read it.
        /// </summary>
        string name;
        public string TriggerName
        {
            get 
            { 
                // A name without any underscore, or too short to reach index 24, has no trigger label.
                if(name == null || name.IndexOf("_") == -1 || name.Length < 24)
                {

                    return null;
                }
                else
                {
                    // Everything from index 24 onward is the label; underscores in the label
                    // become spaces.
                    return (name.Substring(24)).Replace("_", " ");

                }
            }
        }
        public DateTime TriggerTime
        {
            get
            {
                // Without an underscore the name is not treated as timestamped, so the current
                // time is returned.
                if(name == null || (name.IndexOf("_") == -1))
                {
                    return DateTime.Now;
                }
                else
                {

                    try
                    {

                        // Fields are read at fixed offsets: year at 0 (four digits), then month at
                        // 5, day at 8, hour at 11, minute at 14 and second at 17 (two digits
                        // each), and milliseconds at 20 (three digits); the characters between
                        // them are skipped, not checked.
                        return new DateTime(Int32.Parse(name.Substring(0, 4)),
                            Int32.Parse(name.Substring(5, 2)),
                            Int32.Parse(name.Substring(8, 2)),
                            Int32.Parse(name.Substring(11, 2)),
                            Int32.Parse(name.Substring(14, 2)),
                            Int32.Parse(name.Substring(17, 2)),
                            Int32.Parse(name.Substring(20, 3)));

                    }
                    catch (Exception)
                    {
                        // A name shorter than 23 characters, non-digit text or an out-of-range
                        // field throws and also yields the current time.
                        return DateTime.Now;
                    }
                }
            }
        }

        public Record(string name)
        {
            this.name = name;
        }

        public bool WriteCFG(string str, string destination)
        {
            
            string path = Path.Combine(destination, name);
            path += ".cfg";
            File.WriteAllText(path, str);

            return true;

        }

        /// <summary>
        /// The name parameter shadows the field, so this overload writes under the given base name
        /// instead of the record's own.
        /// </summary>
        public bool WriteCFG(string str, string destination, string name)
        {

            string path = Path.Combine(destination, name);
            path += ".cfg";
            File.WriteAllText(path, str);



            return true;

        }


        public bool RemoveCFG(string destination)
        {
            string path = Path.Combine(destination, name);
            path += ".cfg";
            // File.Delete does not throw when the file is absent, so removing twice still returns
            // true; other I/O errors propagate.
            File.Delete(path);

            return true;
        }


        public bool RemoveCFG(string destination, string name)
        {
            string path = Path.Combine(destination, name);
            path += ".cfg";
            File.Delete(path);

            return true;
        }

        public bool WriteDAT(string str, string destination)
        {
            string path = Path.Combine(destination, name);
            path += ".dat";
            File.WriteAllText(path, str);

            return true;
        }

        public bool WriteDAT(string str, string destination, string name)
        {
            string path = Path.Combine(destination, name);
            path += ".dat";
            File.WriteAllText(path, str);



            return true;
        }



        
    }



    public class DownloadEventArgs : EventArgs
    {
        public int percentage;

        public DownloadEventArgs()
        {

        }
    }
}

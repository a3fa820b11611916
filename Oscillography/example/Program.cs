using System;
using System.IO;
using Oscillography;

// Usage: OscillographyExample <record name> <destination folder> [cfg text|@file] [dat text|@file] [--remove]
// Writes <name>.cfg and <name>.dat into the folder, prints the trigger time and name, and with
// --remove deletes the .cfg again.
if (args.Length < 2)
{
    Console.WriteLine("usage: OscillographyExample <record name> <destination folder> [cfg text|@file] [dat text|@file] [--remove]");
    return 1;
}

string Read(int i, string fallback) =>
    args.Length > i && args[i] != "--remove" ? (args[i].StartsWith("@") ? File.ReadAllText(args[i].Substring(1)) : args[i]) : fallback;

var oscRecord = new Record(args[0]);
Directory.CreateDirectory(args[1]);
oscRecord.WriteCFG(Read(2, "cfg of " + args[0]), args[1]);
oscRecord.WriteDAT(Read(3, "dat of " + args[0]), args[1]);
Console.WriteLine("TriggerTime: {0:yyyy-MM-dd HH:mm:ss.fff}", oscRecord.TriggerTime);
Console.WriteLine("TriggerName: {0}", oscRecord.TriggerName ?? "(none)");
Console.WriteLine("Written: {0}", Path.Combine(args[1], args[0]) + ".cfg/.dat");
if (Array.IndexOf(args, "--remove") >= 0)
{
    oscRecord.RemoveCFG(args[1]);
    Console.WriteLine("Removed: {0}", Path.Combine(args[1], args[0]) + ".cfg");
}
return 0;

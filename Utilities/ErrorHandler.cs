using System;
using System.Diagnostics;
using System.IO;
using Microsoft.VisualBasic;

namespace Utilities
{
    /// <summary>
    /// Records the program's messages, one line each with the time and entry type, in a text log
    /// under the user's local application data (EvdaRa\EvdaRa.log).
    /// </summary>
    public static class ErrorHandler
    {
        static readonly object sync = new object();

        public static string LogPath
        {
            get { return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "EvdaRa", "EvdaRa.log"); }
        }

        public static void WriteEventLog(string msg, EventLogEntryType type)
        {
            try
            {
                lock (sync)
                {
                    Directory.CreateDirectory(Path.GetDirectoryName(LogPath));
                    File.AppendAllText(LogPath, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") + " [" + type + "] " + msg + Environment.NewLine);
                }
            }
            catch (Exception)
            {
                // A log that can't be written must not stop the program.
            }
        }

        public static void AlertEventLog(string msg, MsgBoxStyle style, EventLogEntryType type)
        {
            WriteEventLog(msg, type);
            Interaction.MsgBox(msg, style, "EvdaRa");
        }
    }
}

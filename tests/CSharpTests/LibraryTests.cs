/*
 * Tests SHA1Class, cDAL.conviertefecha, Util's float and enum helpers, Registry and ErrorHandler
 * in LibraryTests, and GnuPG in GnuPGTests, which runs the program at stubs/gpg. GnuPGTests links
 * that program once into a temporary folder. Gpg runs gpg from the path to make or inspect keys.
 * NewHome gives a test a fresh key home and also sets it as GNUPGHOME for the process, so the
 * GnuPG class works in the newest home.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Threading.Tasks;
using Utilities;
using Xunit;

namespace CSharpTests
{
    public class LibraryTests
    {
        [Fact]
        public void Sha1OfStringAndFile()
        {
            // HashString gives upper-case hex and FileHashString lower-case for the same bytes; a
            // missing file gives an empty string rather than throwing.
            Assert.Equal("A9993E364706816ABA3E25717850C26C9CD0D89D", SHA1Class.HashString("abc"));
            var path = Path.GetTempFileName();
            File.WriteAllText(path, "abc");
            Assert.Equal("a9993e364706816aba3e25717850c26c9cd0d89d", SHA1Class.FileHashString(path));
            Assert.Equal("", SHA1Class.FileHashString(path + ".missing"));
        }

        [Fact]
        public void ConviertefechaWritesSqlServerDates()
        {
            // The seconds value 3 is padded to 03.
            Assert.Equal("20050815 10:08:03", cDAL.conviertefecha(new DateTime(2005, 8, 15, 10, 8, 3)));
        }

        [Fact]
        public void ConsoleFloatsAndEnumDescriptions()
        {
            // 1234.567 matches exactly because converting the single to decimal keeps seven
            // significant digits, which drops the extra digits the nearest single carries.
            Assert.Equal(1000.0, Util.ConvertIEEEFloatToDecimal("447A0000"));
            Assert.Equal(-2.5, Util.ConvertIEEEFloatToDecimal("C0200000"));
            Assert.Equal(1234.567, Util.ConvertIEEEFloatToDecimal("449A5225"));
            // LeakAlarm carries the Description Fuga; LeakTestActive has none, so its name comes
            // back.
            Assert.Equal("Fuga", Util.GetEnumDescription(Classes.TankAlarmType.LeakAlarm));
            Assert.Equal("LeakTestActive", Util.GetEnumDescription(Classes.TankAlarmType.LeakTestActive));
        }

        [Fact]
        public void RegistryStoresText()
        {
            var registry = new Registry(@"Software\VB and VBA Program Settings\PS2\Test");
            // A bool is stored as the text True; a missing value and a missing key both read as
            // null.
            registry.SetKeyValue("GenerarTQS", true);
            Assert.Equal("True", registry.GetKeyValue("GenerarTQS"));
            Assert.Null(registry.GetKeyValue("NoSuchValue"));
            Assert.Null(new Registry(@"Software\NoSuchKey").GetKeyValue("Server"));
        }

        [Fact]
        public void ErrorHandlerWritesReadableLog()
        {
            // A fresh GUID makes the line unique among earlier entries in the shared log file.
            var mark = Guid.NewGuid().ToString();
            ErrorHandler.WriteEventLog(mark, EventLogEntryType.Warning);
            Assert.Contains("[Warning] " + mark, File.ReadAllText(ErrorHandler.LogPath));
        }
    }

    public class GnuPGTests
    {
        /// <summary>
        /// Built once for the class, before its first use.
        /// </summary>
        static readonly string gpgPath = LinkGpg();

        // GnuPG runs "<gpgPath>\gpg.exe" in the folder "<gpgPath>\": Mono maps the first to
        // <gpgPath>/gpg.exe but takes the folder name as it is, so both names lead to stubs/gpg.
        static string LinkGpg()
        {
            // Goes four folders up from the test binaries to find stubs/gpg.
            var stub = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "gpg"));
            var dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(dir);
            // The literal holds two backslashes, and parsing the argument text when ln starts
            // leaves one, so the second link is named gpg followed by a backslash.
            foreach (var name in new[] { "gpg", "gpg\\\\" })
                Process.Start(new ProcessStartInfo("ln", "-s \"" + stub + "\" \"" + name + "\"") { WorkingDirectory = dir, UseShellExecute = false }).WaitForExit();
            // The link without a backslash is what tests pass as gpgPath.
            return Path.Combine(dir, "gpg");
        }

        static string Gpg(string home, string arguments)
        {
            // Output and error text are joined, so assertions can search either.
            var info = new ProcessStartInfo("gpg", "--batch --homedir \"" + home + "\" " + arguments) { UseShellExecute = false, RedirectStandardOutput = true, RedirectStandardError = true };
            using (var process = Process.Start(info))
            {
                var output = process.StandardOutput.ReadToEnd() + process.StandardError.ReadToEnd();
                process.WaitForExit();
                return output;
            }
        }

        static string NewHome()
        {
            var home = Path.Combine(Path.GetTempPath(), "gnupg-" + Guid.NewGuid().ToString("N").Substring(0, 8));
            Directory.CreateDirectory(home);
            // Sets GNUPGHOME for the whole process, so GnuPG calls made later in a test use the
            // newest home.
            Environment.SetEnvironmentVariable("GNUPGHOME", home);
            return home;
        }

        [Fact]
        public void EncryptsForAKeyAndImportsKeyFiles()
        {
            var home = NewHome();
            // An empty passphrase and no expiry, so later encrypting and decrypting need no
            // prompt.
            Gpg(home, "--passphrase \"\" --quick-gen-key cv@station.example default default never");
            var input = Path.Combine(home, "cv.xml");
            File.WriteAllText(input, "<ControlesVolumetricos/>");
            var output = input + ".gpg";
            // Encrypts for the key just made; gpg run directly must then decrypt it back to the
            // original text.
            Assert.True(new GnuPG().Encrypt(gpgPath, input, ref output, "cv@station.example"));
            Assert.Contains("<ControlesVolumetricos/>", Gpg(home, "--decrypt \"" + output + "\""));

            var keyFile = Path.Combine(home, "cv.asc");
            Gpg(home, "--armor --output \"" + keyFile + "\" --export cv@station.example");
            // Switches GNUPGHOME before the import, so the key lands in the empty second home,
            // which the listing then shows.
            var other = NewHome();
            new GnuPG().ImportKeyFile(gpgPath, keyFile);
            Assert.Contains("cv@station.example", Gpg(other, "--list-keys"));
        }

        [Fact]
        public void SigningNeedsARecipient()
        {
            // SignAndEncrypt with a passphrase but no recipient must throw a GnupgException whose
            // message mentions the recipient.
            var gpg = new GnuPG { Command = Commands.SignAndEncrypt, Passphrase = "x" };
            string output = null;
            var error = Assert.Throws<GnupgException>(() => gpg.ExecuteCommand(gpgPath, "text", ref output));
            Assert.Contains("recipient", error.Message);
        }

        [Fact]
        public void GenerateInitialKeysMakesTheStationKey()
        {
            // "<path>gpg.exe" runs with its home in the folder path.
            var dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(dir);
            // GenerateInitialKeys gets a folder ending in a slash and must find gpg.exe in it; the
            // key it makes is then listed with that folder as home.
            Process.Start(new ProcessStartInfo("ln", "-s \"" + Path.Combine(gpgPath, "gpg.exe") + "\" gpg.exe") { WorkingDirectory = dir, UseShellExecute = false }).WaitForExit();
            new GnuPG().GenerateInitialKeys(dir + "/");
            Assert.Contains("keys@mail.example", Gpg(dir, "--list-keys"));
        }

        [Fact]
        public void DecryptsHundredsOfKilobytes()
        {
            var home = NewHome();
            Gpg(home, "--passphrase \"\" --quick-gen-key cv@station.example default default never");
            var input = Path.Combine(home, "cv.txt");
            // 10000 GUIDs of 32 hex characters each make 320,000 characters; with compression off,
            // the armored file is larger still.
            string text = string.Concat(Enumerable.Range(0, 10000).Select(n => Guid.NewGuid().ToString("N")));
            File.WriteAllText(input, text);
            Gpg(home, "--armor --compress-algo none --recipient cv@station.example --output \"" + input + ".asc\" --encrypt \"" + input + "\"");
            string output = null;
            // Runs on a task with a 30-second wait, so a stalled decryption fails the test instead
            // of hanging it.
            var run = Task.Run(() => new GnuPG { Command = Commands.Decrypt }.ExecuteCommand(gpgPath, File.ReadAllText(input + ".asc"), ref output));
            Assert.True(run.Wait(30000));
            Assert.Equal(text, output);
        }

        [Fact]
        public void ExportWithVerboseExportsTheStationKey()
        {
            var home = NewHome();
            Gpg(home, "--passphrase \"\" --quick-gen-key keys@mail.example default default never");
            string output = null;
            new GnuPG { Command = Commands.Export, Verbose = VerboseLevel.Verbose }.Export(gpgPath, ref output);
            Assert.Contains("BEGIN PGP PUBLIC KEY BLOCK", output);
        }
    }
}

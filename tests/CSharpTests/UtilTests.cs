/*
 * Checks the Utilities routines against the ODBC database and the local mail and web services:
 * each test writes setup rows or registry values, calls the routine, then reads back what it
 * produced. New mail and posts are found by comparing a .run subfolder's file list before and
 * after the call. The constructor and Dispose both reseed the SMTP registry values, and Dispose
 * also resets the reports path, because tests change these mid-run.
 */
using System;
using System.Data.Odbc;
using System.IO;
using System.Linq;
using Utilities;
using Xunit;

namespace CSharpTests
{
    // Util's mail, purge and overdue-invoice search, PostSubmitter and GetIEPS on the test database
    // (database/db.sh), with the SMTP sink and the web stand-in of stubs/Web, whose files land under .run/.
    public class UtilTests : IDisposable
    {
        readonly Registry reg = new Registry(@"Software\VB and VBA Program Settings\PS2\Ini");
        /// <summary>
        /// The ROOT environment variable wins; otherwise the folder four levels above the build
        /// output directory is used, and .run is looked for under it.
        /// </summary>
        readonly string root = Environment.GetEnvironmentVariable("ROOT") ?? Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../.."));

        public UtilTests()
        {
            // xUnit builds a fresh instance for each test, so every test starts from the seeded
            // values.
            Seed();
        }

        // The registry values as stubs/env.sh seeds them.
        void Seed()
        {
            reg.SetKeyValue("SMTPServer", "127.0.0.1");
            reg.SetKeyValue("SMTPPort", "2525");
            reg.SetKeyValue("SMTPFrom", "controlvolumetrico@estacion.example");
            reg.SetKeyValue("CVAdmin", "admin@estacion.example;gerente@estacion.example");
        }

        public void Dispose()
        {
            Seed();
            // Undoes the purge test, which points RutaReportes at a temporary folder.
            Sql("UPDATE volOpciones SET RutaReportes = 'Reportes'");
        }

        /// <summary>
        /// Opens a new connection on each call and binds values to the ? markers by position,
        /// sending DateTimes as yyyy-MM-dd HH:mm:ss text. It returns the first column of the first
        /// row, so a SELECT yields its single value.
        /// </summary>
        static object Sql(string sql, params object[] values)
        {
            using (var c = new OdbcConnection("Dsn=PS2;uid=ps2"))
            {
                c.Open();
                var cmd = new OdbcCommand(sql, c);
                foreach (var v in values)
                    cmd.Parameters.AddWithValue("?", v is DateTime ? ((DateTime)v).ToString("yyyy-MM-dd HH:mm:ss") : v);
                return cmd.ExecuteScalar();
            }
        }

        string[] Files(string folder)
        {
            string path = Path.Combine(root, ".run", folder);
            // A missing folder yields an empty list, so the first test that sends mail can still
            // compare against it.
            return Directory.Exists(path) ? Directory.GetFiles(path) : new string[0];
        }

        string NewMail(string[] before)
        {
            // Single throws unless exactly one file appeared since the snapshot, so this also
            // asserts that one mail was written, not several.
            return File.ReadAllText(Files("mail").Except(before).Single());
        }

        [Fact]
        public void SendMailDeliversToTheCVAdminAddresses()
        {
            var before = Files("mail");
            Assert.True(Util.SendMail("Archivos sin enviar: CV1.ZIP"));
            string mail = NewMail(before);
            Assert.Contains("X-Envelope-From: <controlvolumetrico@estacion.example>", mail);
            Assert.Contains("<admin@estacion.example>, <gerente@estacion.example>", mail);
            Assert.Contains("Archivos sin enviar: CV1.ZIP", mail);
        }

        [Fact]
        public void SendMailWithTheServerDownOrNoRecipientsReturnsFalse()
        {
            // Nothing listens on port 1, so the connection is refused.
            reg.SetKeyValue("SMTPPort", "1");
            Assert.False(Util.SendMail("x"));
            // Restores the port so the second call fails only because the recipient list is empty.
            Seed();
            reg.SetKeyValue("CVAdmin", "");
            Assert.False(Util.SendMail("x"));
            Assert.Contains("CVAdmin", File.ReadAllText(ErrorHandler.LogPath));
        }

        [Fact]
        public void DeleteCVFilesOlderThanPurgesOnlyOldVolumetricFiles()
        {
            string folder = Path.Combine(Path.GetTempPath(), "cv" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(folder);
            Sql("UPDATE volOpciones SET RutaReportes = ?", folder);
            foreach (string name in new[] { "viejo.ZIP", "viejo.XML", "viejo.txt", "nuevo.ZIP" })
                File.WriteAllText(Path.Combine(folder, name), "x");
            foreach (string name in new[] { "viejo.ZIP", "viejo.XML", "viejo.txt" })
                File.SetLastWriteTime(Path.Combine(folder, name), DateTime.Now.AddMonths(-4));
            // The count is 2 because viejo.txt is old but is neither ZIP nor XML, so it is kept.
            Assert.Equal(2, Util.DeleteCVFilesOlderThan(DateTime.Now.AddMonths(-3)));
            Assert.Equal(new[] { "nuevo.ZIP", "viejo.txt" }, Directory.GetFiles(folder).Select(Path.GetFileName).OrderBy(n => n).ToArray());
            Directory.Delete(folder, true);
        }

        [Fact]
        public void BuscarFacturasVencidasMailsOnlyOverdueDeliveriesWithoutDocuments()
        {
            // Starts from an empty table so only the three rows below can match.
            Sql("DELETE FROM RecepcionEnTanque");
            // Tank 07 arrived five days ago and tank 08 one day ago, and neither has a Folio.
            Sql("INSERT INTO RecepcionEnTanque (NoTanque, ClaveProducto, VolumenRecepcion, FechaLlegada) VALUES ('07', 32012, 15000, ?), ('08', 32011, 9000, ?)", DateTime.Now.AddDays(-5), DateTime.Now.AddDays(-1));
            // This row is older still, but it has a Folio, so it must not be reported.
            Sql("INSERT INTO RecepcionEnTanque (NoTanque, ClaveProducto, VolumenRecepcion, FechaLlegada, Folio) VALUES ('09', 34006, 8000, ?, 55)", DateTime.Now.AddDays(-6));
            var before = Files("mail");
            Util.BuscarFacturasVencidas();
            string mail = NewMail(before);
            Assert.Contains("Tanque 07", mail);
            Assert.DoesNotContain("Tanque 08", mail);
            Assert.DoesNotContain("Tanque 09", mail);
            // With 07 gone no row qualifies, and no mail file may be written at all.
            Sql("DELETE FROM RecepcionEnTanque WHERE NoTanque = '07'");
            before = Files("mail");
            Util.BuscarFacturasVencidas();
            Assert.Equal(before, Files("mail"));
        }

        [Fact]
        public void PostSubmitterPostsItsFieldsAsMultipartFormData()
        {
            var before = Files("web/posts");
            var post = new PostSubmitter("http://127.0.0.1:18080/testintconn.php");
            post.AddPostParameter("estacion", "E01234");
            // A null value is posted as an empty string, as the assertion below shows.
            post.AddPostParameter("licencia", null);
            post.Close();
            Assert.Equal("OK", post.PostMultiPartData("", ""));
            string posted = File.ReadAllText(Files("web/posts").Except(before).Single());
            Assert.Contains("\"fields\": {\"estacion\": \"E01234\", \"licencia\": \"\"}", posted);
            // The failed connection surfaces as a WebException, not as a return value.
            Assert.ThrowsAny<System.Net.WebException>(() => new PostSubmitter("http://127.0.0.1:1/x.php").PostMultiPartData("", ""));
        }

        [Fact]
        public void GetIEPSStoresTheServedRates()
        {
            // Its fixed address goes through http_proxy (scripts/env.sh) to the web stand-in.
            Sql("UPDATE Productos SET IEPS = NULL");
            Utilerias.GetIEPS.getIEPS();
            Assert.Equal(4.733m, Sql("SELECT IEPS FROM Productos WHERE ClavePEMEX = '32011'"));
            Assert.Equal(5.2188m, Sql("SELECT IEPS FROM Productos WHERE ClavePEMEX = '34006'"));
        }
    }
}

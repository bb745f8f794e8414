using System;
using System.ComponentModel;
using System.Data;
using System.Data.Odbc;
using System.Globalization;
using System.IO;
using System.Net.Mail;

namespace Utilities
{
    public static class Util
    {
        /// <summary>
        /// Eight hex digits of an IEEE-754 single, as the consoles send them ("447A0000" is 1000).
        /// </summary>
        public static double ConvertIEEEFloatToDecimal(string hex8)
        {
            var bits = uint.Parse(hex8, NumberStyles.HexNumber, CultureInfo.InvariantCulture);
            return (double)(decimal)BitConverter.ToSingle(BitConverter.GetBytes(bits), 0);
        }

        /// <summary>
        /// The [Description] text of an enum value, or its name when it has none.
        /// </summary>
        public static string GetEnumDescription(Enum value)
        {
            var field = value.GetType().GetField(value.ToString());
            var attributes = field == null ? null : (DescriptionAttribute[])field.GetCustomAttributes(typeof(DescriptionAttribute), false);
            return attributes != null && attributes.Length > 0 ? attributes[0].Description : value.ToString();
        }

        const string IniKey = @"Software\VB and VBA Program Settings\PS2\Ini";

        /// <summary>
        /// Mails body (and the file attachment, when given) from the registry's SMTPFrom through the
        /// server SMTPServer:SMTPPort to the addresses of CVAdmin (separated by ; or ,). Returns
        /// false, after logging why, when the mail can't go out.
        /// </summary>
        public static bool SendMail(string body, string attachment = null)
        {
            try
            {
                var reg = new Registry(IniKey);
                string to = Convert.ToString(reg.GetKeyValue("CVAdmin"));
                if (to.Trim() == "")
                    throw new InvalidOperationException("No hay destinatarios en CVAdmin");
                using (var mail = new MailMessage())
                {
                    mail.From = new MailAddress(Setting(reg, "SMTPFrom", "controlvolumetrico@localhost"));
                    foreach (string address in to.Split(new[] { ';', ',' }, StringSplitOptions.RemoveEmptyEntries))
                        mail.To.Add(address.Trim());
                    mail.Subject = "Control volumetrico";
                    mail.Body = body;
                    if (!string.IsNullOrEmpty(attachment))
                        mail.Attachments.Add(new Attachment(attachment));
                    var client = new SmtpClient(Setting(reg, "SMTPServer", "localhost"), int.Parse(Setting(reg, "SMTPPort", "25")));
                    try { client.Send(mail); } finally { mail.Attachments.Dispose(); }
                }
                return true;
            }
            catch (Exception ex)
            {
                ErrorHandler.WriteEventLog("No se pudo enviar el correo: " + ex.Message, System.Diagnostics.EventLogEntryType.Error);
                return false;
            }
        }

        static string Setting(Registry reg, string name, string otherwise)
        {
            string value = Convert.ToString(reg.GetKeyValue(name));
            return value == "" ? otherwise : value;
        }

        /// <summary>
        /// Deletes the volumetric files (.zip and .xml) of the reports folder (volOpciones.RutaReportes)
        /// last written before limit, and returns how many went.
        /// </summary>
        public static int DeleteCVFilesOlderThan(DateTime limit)
        {
            int deleted = 0;
            using (var conn = new OdbcConnection("Dsn=PS2;uid=ps2"))
            {
                conn.Open();
                string folder = Convert.ToString(new OdbcCommand("SELECT RutaReportes FROM volOpciones", conn).ExecuteScalar()).Trim();
                foreach (string file in Directory.GetFiles(folder))
                {
                    string ext = Path.GetExtension(file).ToLowerInvariant();
                    if ((ext == ".zip" || ext == ".xml") && File.GetLastWriteTime(file) < limit)
                    {
                        File.Delete(file);
                        deleted++;
                    }
                }
            }
            return deleted;
        }

        /// <summary>
        /// Mails the deliveries that still have no documents (no Folio) after the days allowed by
        /// the registry's DiasFacturas (3 when unset). Runs on its own thread, so it only logs errors.
        /// </summary>
        public static void BuscarFacturasVencidas()
        {
            try
            {
                int days = int.Parse(Setting(new Registry(IniKey), "DiasFacturas", "3"));
                var rows = new DataTable();
                using (var conn = new OdbcConnection("Dsn=PS2;uid=ps2"))
                {
                    var cmd = new OdbcCommand("SELECT FechaLlegada, NoTanque, ClaveProducto, VolumenRecepcion FROM RecepcionEnTanque WHERE Folio IS NULL AND FechaLlegada < ? ORDER BY FechaLlegada", conn);
                    cmd.Parameters.AddWithValue("@limite", DateTime.Now.AddDays(-days).ToString("yyyy-MM-dd HH:mm:ss"));
                    new OdbcDataAdapter(cmd).Fill(rows);
                }
                if (rows.Rows.Count == 0)
                    return;
                string body = " Las siguientes descargas llevan mas de " + days + " dias sin factura " + Environment.NewLine;
                foreach (DataRow r in rows.Rows)
                    body += r["FechaLlegada"] + " // Tanque " + r["NoTanque"] + " // " + r["ClaveProducto"] + " // " + r["VolumenRecepcion"] + Environment.NewLine;
                SendMail(body);
            }
            catch (Exception ex)
            {
                ErrorHandler.WriteEventLog("BuscarFacturasVencidas: " + ex.Message, System.Diagnostics.EventLogEntryType.Error);
            }
        }
    }
}

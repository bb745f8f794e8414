/*
 * Fetches IEPS amounts for three fuels from a web service and writes them into the Productos
 * table. getIEPS parses the JSON reply into an IEPSData object, then runs one UPDATE per fuel code
 * over a single ODBC connection, logging any exception instead of propagating it.
 */
using System;
using System.Text;
using System.Net;
using System.Runtime.Serialization;
using System.Runtime.Serialization.Json;
using System.IO;
using System.Data.Odbc;
using System.Diagnostics;

using Utilities;

namespace Utilerias
{
    public static class GetIEPS
    {
        public static void getIEPS()
        {
            try
            {
                string uri = "http://ieps-service.example/ieps/getIEPS.php";

                WebClient WC = new WebClient();

                string rb = WC.DownloadString(uri);

                // Blanking the brackets and trimming turns "[{...}]" into "{...}", so a
                // one-element array reads as one object; brackets inside values are blanked too.
                rb = rb.Replace('[', ' ');
                rb = rb.Replace(']', ' ');
                rb = rb.Trim();

                DataContractJsonSerializer objIEPSJson =
                    new DataContractJsonSerializer(typeof(IEPSData));

                IEPSData ObjIEPSLeido;
                using (MemoryStream mStreamIEPS =
                    new MemoryStream(Encoding.Unicode.GetBytes(rb)))
                {
                    ObjIEPSLeido = (IEPSData)objIEPSJson.ReadObject(mStreamIEPS);
                }

                string MagQuery = "UPDATE Productos SET IEPS = ? WHERE ClavePEMEX = '32011'";

                string PremQuery = "UPDATE Productos SET IEPS = ? WHERE ClavePEMEX = '32012'";

                string DieQuery = "UPDATE Productos SET IEPS = ? WHERE ClavePEMEX = '34006'";

                using (OdbcConnection Conn = new OdbcConnection("Dsn=PS2;uid=ps2"))
                {
                    // ODBC binds "?" markers by position, so the "@ieps" name does not link the
                    // value to its query.
                    OdbcCommand MagCmd = new OdbcCommand(MagQuery, Conn);
                    MagCmd.Parameters.AddWithValue("@ieps", ObjIEPSLeido.magna);

                    OdbcCommand PremCmd = new OdbcCommand(PremQuery, Conn);
                    PremCmd.Parameters.AddWithValue("@ieps", ObjIEPSLeido.premium);

                    OdbcCommand DieCmd = new OdbcCommand(DieQuery, Conn);
                    DieCmd.Parameters.AddWithValue("@ieps", ObjIEPSLeido.diesel);

                    Conn.Open();

                    // The updates run in order without a transaction, so after a failure earlier
                    // ones stay applied and later ones are skipped.
                    MagCmd.ExecuteNonQuery();

                    PremCmd.ExecuteNonQuery();

                    DieCmd.ExecuteNonQuery();

                    Conn.Close();
                }
            }
            catch (Exception e)
            {
                // Download, parse and database errors all end here, and the caller gets no sign of
                // failure.
                Utilities.ErrorHandler.WriteEventLog(
                    "Error al tratar de actualizar los IEPS: " +
                    e.Message, System.Diagnostics.EventLogEntryType.Error);
            }
        }
    }

    public class IEPSData
    {
        [DataMember]
        public string id { get; set; }
        [DataMember]
        public string magna { get; set; }
        [DataMember]
        public string premium { get; set; }
        [DataMember]
        public string diesel { get; set; }
    }
}

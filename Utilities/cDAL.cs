/*
 * Runs SQL text against one SQL Server database whose connection string is built from the registry
 * values Server, User and Passwd under the PS2 Ini key. The first conectar call that finds no
 * connection builds a single static SqlConnection, which every later query shares. EjecutaQuery
 * fills a DataTable through a SqlDataAdapter, which opens and closes that connection for each
 * fill. ejecutaQueryRapido wraps EjecutaQuery to return the table or null. Errores holds the text
 * of the last failed query's exception and is cleared when a query gets to run, while
 * conviertefecha formats dates as text for statements.
 */
using System;
using System.Data;
using System.Data.SqlClient;
using Microsoft.VisualBasic;

namespace Utilities
{
    public class cDAL
    {
        /// <summary>
        /// This class builds it only while it is null, so registry changes made after the first
        /// query take no effect here.
        /// </summary>
        public static SqlConnection conn;

        public static string Errores { get; set; }

        /// <summary>
        /// Starts as empty text, so Errores reads "" rather than null before any query.
        /// </summary>
        static cDAL()
        {
            Errores = "";
        }

        /// <summary>
        /// Does not open the connection; it returns false only when building the SqlConnection
        /// throws, such as for a malformed connection string, after logging the exception.
        /// </summary>
        public static bool conectar()
        {
            bool _conectar;
            try
            {
                if (conn == null)
                {
                    conn = new SqlConnection(GetConnectionString());
                }
                _conectar = true;
            }
            catch (Exception ex)
            {
                ErrorHandler.WriteEventLog("Error en la funcion de conectar de cDAL con el mensaje :\r\n" + ex, System.Diagnostics.EventLogEntryType.Error);
                _conectar = false;
            }
            return _conectar;
        }
        public static string GetConnectionString()
        {
            var registry = new Registry(@"Software\VB and VBA Program Settings\PS2\Ini");
            var Server = registry.GetKeyValue("Server");
            var User = registry.GetKeyValue("User");
            var Password = registry.GetKeyValue("Passwd");
            // The logged text leaves out Password, which only the returned string adds; the
            // database name is fixed as ps2.
            ErrorHandler.WriteEventLog("Conexion string es : Data Source=" + Server + ";Database=ps2;User ID=" + User + ";", System.Diagnostics.EventLogEntryType.SuccessAudit);
            return "Data Source=" + Server + ";Database=ps2;User ID=" + User + ";Password=" + Password + ";";
        }

        /// <summary>
        /// Returns true when the query ran, and Resultado then holds the first table, or null when
        /// the statement gave no result set, as a delete or insert adds no table. On a failed
        /// connection or query it returns false and leaves Resultado as the caller passed it.
        /// </summary>
        public static bool EjecutaQuery(string Comando, ref DataTable Resultado)
        {
            bool _EjecutaQuery;
            if (conectar() == false) 
            {
                _EjecutaQuery = false;
                ErrorHandler.WriteEventLog("No se pudo ejecutar el query " + Comando + " , por que no se conecto a la db , ver mensaje anterior", System.Diagnostics.EventLogEntryType.Error);
            }
            else 
            {
                  var DataReciver = new SqlDataAdapter(Comando, conn);
                  // Cleared only after conectar succeeds, so after a conectar failure Errores
                  // still shows the previous query's error.
                  Errores = "";
                  DataSet Resultados = new DataSet("Result");
                  try
                  {
                  DataReciver.Fill(Resultados, "Resultado");

                  if (Resultados.Tables.Count > 0)
                  {
                      Resultado = Resultados.Tables[0];
                  }
                  else
                  {
                      Resultado = null;
                  }
                  _EjecutaQuery = true;
              }
              catch (Exception ex)
              {
                  // The full exception text, with its type and message, which callers and tests
                  // search.
                  Errores = ex.ToString();
                  ErrorHandler.WriteEventLog("No se pudo ejecutar el query " + Comando + " , por el error " + ex, System.Diagnostics.EventLogEntryType.Error);
                  _EjecutaQuery = false;
              }
              finally { DataReciver.Dispose(); }
            }
            return _EjecutaQuery;
        }

        /// <summary>
        /// Gives null both when the query failed and when it ran with no result set; Errores, empty
        /// after a query that ran, helps tell them apart.
        /// </summary>
        public static object ejecutaQueryRapido(string Query)
        {
            DataTable Resultado = null;
            if (EjecutaQuery(Query, ref Resultado) == true)
            {
                return Resultado;
            }
            return null;
        }

        /// <summary>
        /// Every part but the year is padded to two digits and hours use the 24-hour clock, so an
        /// afternoon hour of 3 is written 15; a year below 1000 is written with fewer than four
        /// digits.
        /// </summary>
        public static string conviertefecha(System.DateTime fecha)
        {
            //15/08/2005 10:08:33 AM convierte en 20050815 10:08:33
            return fecha.Year + Strings.Format(fecha.Month, "00") + Strings.Format(fecha.Day, "00") + " " + Strings.Format(fecha.Hour, "00") + ":" + Strings.Format(fecha.Minute, "00") + ":" + Strings.Format(fecha.Second, "00");
        }
    }
}

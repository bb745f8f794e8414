/*
 * Runs cDAL's query methods against the test database and checks row counts, column types, error
 * text, and that inserts and deletes take effect. The tests share cDAL's static connection and
 * Errores.
 */
using System;
using System.Data;
using Utilities;
using Xunit;

namespace CSharpTests
{
    // cDAL through the SQL Server stand-in (stubs/SqlServer) on the database of database/db.sh;
    // the registry values Server/User/Passwd point at it.
    public class DatabaseTests
    {
        [Fact]
        public void EjecutaQueryReturnsRowsWithTheirTypes()
        {
            DataTable rs = null;
            // One row is expected, and column types carry through: Estacion as decimal 1,
            // AceptaRed as short, horaBase as a DateTime and the float cast as double 9600. A null
            // cast to int keeps the type int while its value is DBNull.
            Assert.True(cDAL.EjecutaQuery("select Estacion, AceptaRed, horaBase, RutaReportes, cast(Velocidad as float) as v, cast(null as int) as n from volOpciones", ref rs));
            Assert.Equal(1, rs.Rows.Count);
            var row = rs.Rows[0];
            Assert.Equal(1m, row["Estacion"]);
            Assert.Equal(typeof(short), rs.Columns["AceptaRed"].DataType);
            Assert.Equal(new DateTime(2000, 1, 1), row["horaBase"]);
            Assert.Equal("Reportes", row["RutaReportes"]);
            Assert.Equal(9600.0, row["v"]);
            Assert.Equal(DBNull.Value, row["n"]);
            Assert.Equal(typeof(int), rs.Columns["n"].DataType);
        }

        [Fact]
        public void FailingQueryReturnsFalseWithErrores()
        {
            DataTable rs = null;
            // Errores holds the exception's full text, so it names the SqlException type and the
            // missing table, which the assertion expects in lower case.
            Assert.False(cDAL.EjecutaQuery("select * from TablaQueNoExiste", ref rs));
            Assert.Contains("SqlException", cDAL.Errores);
            Assert.Contains("tablaquenoexiste", cDAL.Errores);
        }

        [Fact]
        public void EsVersionNuevaStatementsRoundTrip()
        {
            // The statements of MainWindow.EsVersionNueva, in SQL Server's short forms.
            cDAL.ejecutaQueryRapido("delete Ps2Version where programa = 'RalsaVik'");
            // The delete before it clears rows a previous run may have left, so the count below is
            // exactly one; the results of delete and insert are discarded.
            cDAL.ejecutaQueryRapido("Insert Ps2Version (Programa,Mayor,Minor,Revision) values('RalsaVik'," + 4 + "," + 1 + "," + 5 + ")");
            DataTable rs = null;
            Assert.True(cDAL.EjecutaQuery("select Programa,Mayor,minor, revision  from Ps2Version where programa = 'RalsaVik'", ref rs));
            Assert.Equal(1, rs.Rows.Count);
            // Equal compares boxed values, so these pass only if the columns come back as int.
            Assert.Equal(4, rs.Rows[0]["Mayor"]);
            Assert.Equal(1, rs.Rows[0]["Minor"]);
            Assert.Equal(5, rs.Rows[0]["Revision"]);
            cDAL.ejecutaQueryRapido("delete Ps2Version where programa = 'RalsaVik'");
            // The same rs is passed again and replaced; after the second delete the select still
            // succeeds, with zero rows.
            Assert.True(cDAL.EjecutaQuery("select Programa,Mayor,minor, revision  from Ps2Version where programa = 'RalsaVik'", ref rs));
            Assert.Equal(0, rs.Rows.Count);
        }
    }
}

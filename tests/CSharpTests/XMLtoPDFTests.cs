/*
 * Runs GeneraPDFdeXML.generarPDF on small volumetric XML files and checks the PDF's extracted text
 * for headings, values and per-product totals. Each test passes its body to PdfText, which wraps
 * it in a root element carrying the station key and cut time, renders it, extracts the text with
 * pdftotext and deletes both files.
 */
using System.Diagnostics;
using System.Globalization;
using System.IO;
using System.Threading;
using XMLtoPDF;
using Xunit;

namespace CSharpTests
{
    public class XMLtoPDFTests
    {
        /// <summary>
        /// This is the namespace the generator reads; PdfText takes the namespace as a parameter so
        /// a test can use another.
        /// </summary>
        const string Ns = "http://www.sat.gob.mx/esquemas/controlesvolumetricos";

        // generarPDF on the XML given, its text read back with pdftotext (poppler-utils); pages end in \f.
        static string PdfText(string ns, string body)
        {
            string xml = Path.GetTempFileName();
            File.WriteAllText(xml, "<ControlesVolumetricos xmlns=\"" + ns + "\" claveEstacionServicio=\"E05678\" fechaYHoraCorte=\"2024-03-01T23:59:59\">" + body + "</ControlesVolumetricos>");
            // The returned path is the relative name reporte_pdf.pdf, so it resolves against the
            // working directory.
            string pdf = new GeneraPDFdeXML().generarPDF(xml);
            Assert.Equal("reporte_pdf.pdf", pdf);
            // The - argument makes pdftotext write the text to standard output instead of to a
            // file.
            var p = Process.Start(new ProcessStartInfo("pdftotext", pdf + " -") { RedirectStandardOutput = true, UseShellExecute = false });
            // Reading all output before WaitForExit keeps a full pipe from blocking the child
            // process.
            string text = p.StandardOutput.ReadToEnd();
            p.WaitForExit();
            File.Delete(pdf);
            File.Delete(xml);
            return text;
        }

        [Fact]
        public void GenerarPDFPrintsEverySection()
        {
            string text = PdfText(Ns,
                "<EXI numeroTanque=\"01\" claveProductoPEMEX=\"32011\" volumenUtil=\"38000\" volumenFondaje=\"1200\" volumenAgua=\"15\" volumenDisponible=\"21500\" volumenExtraccion=\"6100\" volumenRecepcion=\"10000\" temperatura=\"21.5\" fechaYHoraEstaMedicion=\"2024-03-01T23:59:00\" fechaYHoraMedicionAnterior=\"2024-02-29T23:59:00\"/>" +
                "<REC totalRecepciones=\"1\" totalDocumentos=\"3\"/>" +
                "<VTA numTotalRegistrosDetalle=\"42\">" +
                "<VTACabecera numeroTotalRegistrosDetalle=\"40\" numeroDispensario=\"1\" identificadorManguera=\"1\" claveProductoPEMEX=\"32011\" sumatoriaVolumenDespachado=\"100\" sumatoriaVentas=\"1500\"/>" +
                // No product key: its sums go to the previous header's product (32011).
                "<VTACabecera numeroTotalRegistrosDetalle=\"1\" numeroDispensario=\"1\" identificadorManguera=\"2\" numeroTanque=\"01\" sumatoriaVolumenDespachado=\"50\" sumatoriaVentas=\"750\"/>" +
                // A product outside the three keys is listed but left out of the totals.
                "<VTACabecera numeroTotalRegistrosDetalle=\"1\" numeroDispensario=\"2\" identificadorManguera=\"3\" claveProductoPEMEX=\"99999\" sumatoriaVolumenDespachado=\"7\" sumatoriaVentas=\"70\"/>" +
                "</VTA>" +
                "<TQS numeroTanque=\"01\" claveProductoPEMEX=\"32011\" capacidadTotalTanque=\"40000\" capacidadOperativaTanque=\"39000\" capacidadUtilTanque=\"38000\" capacidadFondajeTanque=\"1200\" volumenMinimoOperacion=\"800\" estadoTanque=\"O\"/>" +
                "<DIS numeroDispensario=\"3\" identificadorManguera=\"4\" claveProductoPEMEX=\"34006\"/>");

            // pdftotext ends each page with a form feed, so pages[0] holds page one and pages[1]
            // page two.
            string[] pages = text.Split('\f');
            // The 32011 totals trace as 100 + 50 = 150 lts. and 1500 + 750 = $2250. 34006, which
            // appears only under DIS, and 32012, which is absent, still print zero totals.
            foreach (string s in new[] { "Estacion: E05678", "Fecha Corte: 2024-03-01T23:59:59", "Vol. Util", "21500", "21.5",
                                         "Total Recepcion: 1", "Total Documentos: 3", "Num Total Registros Detalle: 42", "99999",
                                         "Total Vol. Despachado 32011: 150 lts.", "Total Ventas 32011: $2250",
                                         "Total Vol. Despachado 34006: 0 lts.", "Total Ventas 32012: $0" })
                Assert.Contains(s, pages[0]);
            // Tanks and dispensers start on a new page.
            foreach (string s in new[] { "Datos TQS:", "Estado", "39000", "Datos DIS:", "34006" })
                Assert.Contains(s, pages[1]);
        }

        [Fact]
        public void AmountsWithADotAddUpInACommaCulture()
        {
            var culture = Thread.CurrentThread.CurrentCulture;
            // es-ES uses a comma as the decimal separator.
            Thread.CurrentThread.CurrentCulture = new CultureInfo("es-ES");
            try
            {
                string text = PdfText(Ns, "<VTA numTotalRegistrosDetalle=\"2\">" +
                    "<VTACabecera numeroTotalRegistrosDetalle=\"1\" numeroDispensario=\"1\" identificadorManguera=\"1\" claveProductoPEMEX=\"32011\" sumatoriaVolumenDespachado=\"100.5\" sumatoriaVentas=\"1500\"/>" +
                    "<VTACabecera numeroTotalRegistrosDetalle=\"1\" numeroDispensario=\"1\" identificadorManguera=\"2\" claveProductoPEMEX=\"32011\" sumatoriaVolumenDespachado=\"49.5\" sumatoriaVentas=\"750\"/>" +
                    "</VTA>");
                // 100.5 + 49.5 = 150 only if the dot is read as the decimal point, whatever the
                // thread culture.
                Assert.Contains("Total Vol. Despachado 32011: 150 lts.", text);
            }
            finally
            {
                // Restores the culture so later tests on this thread keep theirs.
                Thread.CurrentThread.CurrentCulture = culture;
            }
        }

        [Fact]
        public void OtherNamespaceGivesOnlyHeadings()
        {
            // The root and the children both use urn:otro here.
            string text = PdfText("urn:otro", "<EXI numeroTanque=\"01\"/><VTA numTotalRegistrosDetalle=\"42\"/>");
            Assert.Contains("Datos EXI:", text);
            Assert.Contains("Total Vol. Despachado 32011: 0 lts.", text);
            // Not even the root's station attribute is read outside the expected namespace, and
            // the count of 42 is missing too, so only the fixed headings and zero totals print.
            Assert.DoesNotContain("E05678", text);
            Assert.DoesNotContain("42", text);
        }
    }
}

// Stand-in for iTextSharp 5 (namespace iTextSharp.text.pdf), handing the work on to iTextSharp.LGPLv2.Core.
extern alias lgpl;
using System.IO;
using L = lgpl::iTextSharp.text;

namespace iTextSharp.text.pdf
{
    public class PdfWriter
    {
        private PdfWriter() { }
        /// <summary>
        /// This stub returns a PdfWriter with no members, unlike iTextSharp 5, whose writer exposes
        /// page content and settings.
        /// </summary>
        public static PdfWriter GetInstance(Document document, Stream os)
        {
            L.pdf.PdfWriter.GetInstance(document.D, os);
            document.S = os;
            return new PdfWriter();
        }
    }

    public class PdfPCell
    {
        internal readonly L.pdf.PdfPCell C;
        public PdfPCell(Phrase phrase) { C = new L.pdf.PdfPCell(phrase.P); }
        public float BorderWidth { get => C.BorderWidth; set => C.BorderWidth = value; }
        public float BorderWidthBottom { get => C.BorderWidthBottom; set => C.BorderWidthBottom = value; }
    }

    public class PdfPTable : IElement, IHandsOn
    {
        private readonly L.pdf.PdfPTable T;
        public PdfPTable(int numColumns) { T = new L.pdf.PdfPTable(numColumns); }
        public float WidthPercentage { get => T.WidthPercentage; set => T.WidthPercentage = value; }
        public void AddCell(PdfPCell cell) => T.AddCell(cell.C);
        L.IElement IHandsOn.Element => T;
    }
}

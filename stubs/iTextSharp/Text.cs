// Stand-in for iTextSharp 5 (namespace iTextSharp.text), handing the work on to iTextSharp.LGPLv2.Core.
extern alias lgpl;
using L = lgpl::iTextSharp.text;

namespace iTextSharp.text
{
    public interface IElement { }

    // How the stand-in's elements reach the LGPLv2.Core ones they wrap.
    internal interface IHandsOn { L.IElement Element { get; } }

    internal static class HandOn
    {
        /// <summary>
        /// An IElement that does not also implement IHandsOn throws InvalidCastException here;
        /// iTextSharp 5 accepts any IElement.
        /// </summary>
        internal static L.IElement Of(IElement element) => ((IHandsOn)element).Element;
    }

    public class Rectangle
    {
        internal readonly L.Rectangle R;
        internal Rectangle(L.Rectangle r) { R = r; }
    }

    public static class PageSize
    {
        public static readonly Rectangle LETTER = new Rectangle(L.PageSize.Letter);
    }

    public class BaseColor
    {
        internal readonly L.BaseColor C;
        private BaseColor(L.BaseColor c) { C = c; }
        /// <summary>
        /// Only two colors here, unlike iTextSharp 5's full set.
        /// </summary>
        public static readonly BaseColor BLACK = new BaseColor(L.BaseColor.Black);
        public static readonly BaseColor RED = new BaseColor(L.BaseColor.Red);
    }

    public class Font
    {
        /// <summary>
        /// Only HELVETICA exists here; iTextSharp 5's FontFamily also has COURIER, TIMES_ROMAN and
        /// others.
        /// </summary>
        public enum FontFamily { HELVETICA = L.Font.HELVETICA }
        public const int NORMAL = L.Font.NORMAL;
        public const int BOLD = L.Font.BOLD;

        internal readonly L.Font F;
        public Font(FontFamily family, float size, int style, BaseColor color)
        {
            F = new L.Font((int)family, size, style, color.C);
        }
    }

    public class Document
    {
        internal readonly L.Document D;
        public Document(Rectangle pageSize) { D = new L.Document(pageSize.R); }
        public void Open() => D.Open();
        public bool Add(IElement element) => D.Add(HandOn.Of(element));
        internal System.IO.Stream S;
        public void Close() { D.Close(); S?.Close(); }
    }

    public class Chunk : IElement, IHandsOn
    {
        internal readonly L.Chunk C;
        private Chunk(L.Chunk c) { C = c; }
        public Chunk(string content, Font font) : this(new L.Chunk(content, font.F)) { }
        public static readonly Chunk NEWLINE = new Chunk(L.Chunk.Newline);
        public static readonly Chunk NEXTPAGE = new Chunk(L.Chunk.Nextpage);
        L.IElement IHandsOn.Element => C;
    }

    public class Phrase : IElement, IHandsOn
    {
        internal readonly L.Phrase P;
        internal Phrase(L.Phrase p) { P = p; }
        public Phrase(string str, Font font) : this(new L.Phrase(str, font.F)) { }
        public Phrase(Chunk chunk) : this(new L.Phrase(chunk.C)) { }
        public virtual bool Add(IElement element) => P.Add(HandOn.Of(element));
        L.IElement IHandsOn.Element => P;
    }

    public class Paragraph : Phrase
    {
        public Paragraph(string str) : base(new L.Paragraph(str)) { }
        public Paragraph(string str, Font font) : base(new L.Paragraph(str, font.F)) { }
    }
}

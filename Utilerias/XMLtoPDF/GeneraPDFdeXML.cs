/*
 * Reads a volumetric control XML report with XPath and renders it as a letter-size PDF through
 * iTextSharp. One method does all the work in a fixed order: the root's station and cutoff lines,
 * the EXI table, the REC totals, the VTA count, the VTACabecera table with per-product volume and
 * sales sums, a page break, then the TQS and DIS tables. A single root navigator and namespace
 * manager serve every Select, and the nodoCV iterator variable is reassigned for each section. The
 * writer must be attached before Open, and Close must run at the end for the file to be usable.
 */
using System;
using System.Linq;
using System.Xml.XPath;
using System.Xml;
using System.IO;
using System.Globalization;

using iTextSharp.text;
using iTextSharp.text.pdf;

namespace XMLtoPDF
{
    /// <summary>
    /// Builds a PDF from a volumetric control XML report. Every section reads attributes by
    /// position, so the table columns rely on the XML attribute order.
    /// </summary>
    public class GeneraPDFdeXML
    {
        /// <summary>
        /// Always writes "reporte_pdf.pdf" in the working directory, replacing any earlier file,
        /// and returns that relative name.
        /// </summary>
        public string generarPDF(string xmlFile)
        {
            // XPathDocument loads the whole file into a read-only in-memory tree. A missing file
            // or malformed XML throws here, before the PDF file is created, and nothing in this
            // method catches it.
            XPathDocument xdocCV = new XPathDocument(xmlFile);

            // This navigator is only used to issue absolute Select paths. Each section clones the
            // iterator's current node instead of moving this navigator.
            XPathNavigator navCV = xdocCV.CreateNavigator();

            string pdfFile = "reporte_pdf.pdf";

            // The page uses iTextSharp's default margins. The WidthPercentage of 100 on each table
            // is measured inside those margins.
            Document document = new Document(PageSize.LETTER);

            // The writer must be attached before Open. Content added before Open is not written.
            // The file is released when this method ends, also when building the report throws.
            using FileStream pdfStream = new FileStream(pdfFile, FileMode.Create);
            // GetInstance registers the writer with the document, so later Add calls write into
            // pdfStream. The returned writer is not kept because nothing else here needs it.
            PdfWriter.GetInstance(document, pdfStream);

            //fuentes
            Font FNormal = new Font(Font.FontFamily.HELVETICA, 8, Font.NORMAL, BaseColor.BLACK);
            // FEncab is used for table headings and for the labels of the REC, VTA and totals
            // lines. FEspecial is used for section titles and the station and cutoff lines.
            // FNormal is used for every data value.
            Font FEncab = new Font(Font.FontFamily.HELVETICA, 9, Font.BOLD, BaseColor.RED);
            Font FEspecial = new Font(Font.FontFamily.HELVETICA, 10, Font.BOLD, BaseColor.BLACK);

            document.Open();

            //principio de documento
            navCV.MoveToRoot();

            // The manager is built on the navigator's name table, so prefix lookups compare the
            // same atomized names the document uses.
            XmlNamespaceManager nsmgrCV = new XmlNamespaceManager(navCV.NameTable);
            // Every XPath below uses this prefix. An input without this exact namespace URI
            // selects nothing and gives a PDF with only headings and empty tables.
            nsmgrCV.AddNamespace("controlesvolumetricos", "http://www.sat.gob.mx/esquemas/controlesvolumetricos");

            // An XML document has a single root element, so this loop runs at most once. It runs
            // zero times if the root has another name or namespace.
            XPathNodeIterator nodoCV = navCV.Select("/controlesvolumetricos:ControlesVolumetricos", nsmgrCV);

            while (nodoCV.MoveNext())
            {
                //copia navdatos
                XPathNavigator navNodoCV = nodoCV.Current.Clone();

                // The first attribute is checked on its own because MoveToNextAttribute starts
                // after it. Only the station key and cutoff time are printed, in whatever order
                // they appear.
                navNodoCV.MoveToFirstAttribute();
                //Dependiendo del atributo:
                if ((navNodoCV.Name == "claveEstacionServicio"))
                {
                    // navNodoCV.Value is the attribute text exactly as written in the XML, with no
                    // formatting.
                    document.Add(new Paragraph("Estacion: " + navNodoCV.Value, FEspecial));
                }
                else if ((navNodoCV.Name == "fechaYHoraCorte"))
                {
                    document.Add(new Paragraph("Fecha Corte: " + navNodoCV.Value, FEspecial));
                }

                // MoveToNextAttribute returns false after the last attribute. It also returns
                // false when the element has no attributes and the navigator is still on the
                // element, so the loop then does nothing.
                while (navNodoCV.MoveToNextAttribute())
                {
                    if ((navNodoCV.Name == "claveEstacionServicio"))
                    {
                        document.Add(new Paragraph("Estacion: " + navNodoCV.Value, FEspecial));
                    }
                    else if ((navNodoCV.Name == "fechaYHoraCorte"))
                    {
                        document.Add(new Paragraph("Fecha Corte: " + navNodoCV.Value, FEspecial));
                    }
                }
            }

            // Only EXI elements that are direct children of the root are selected, in document
            // order.
            nodoCV = navCV.Select("/controlesvolumetricos:ControlesVolumetricos/controlesvolumetricos:EXI", nsmgrCV);

            document.Add(Chunk.NEWLINE);
            document.Add(new Paragraph("Datos EXI:", FEspecial));

            // There are 11 columns, so each EXI element needs exactly 11 attributes. Any other
            // count shifts later cells into the wrong columns.
            PdfPTable tbl1 = new PdfPTable(11);
            // No relative widths are given, so all 11 columns get equal width. HeaderRows is not
            // set, so if the table breaks across pages the heading row is not repeated.
            tbl1.WidthPercentage = 100;

            //cabeceras            
            PdfPCell tbl1_Cell1TanqueEXI = new PdfPCell(new Phrase("Tanque", FEncab));
            // All borders are set to zero and then only the bottom to 0.75 points, which draws a
            // single rule under the heading. Every heading cell in this method follows the same
            // pattern.
            tbl1_Cell1TanqueEXI.BorderWidth = 0;
            tbl1_Cell1TanqueEXI.BorderWidthBottom = 0.75f;

            PdfPCell tbl1_Cell2TanqueEXI = new PdfPCell(new Phrase("Clave PMX", FEncab));
            tbl1_Cell2TanqueEXI.BorderWidth = 0;
            tbl1_Cell2TanqueEXI.BorderWidthBottom = 0.75f;

            PdfPCell tbl1_Cell3TanqueEXI = new PdfPCell(new Phrase("Vol. Util", FEncab));
            tbl1_Cell3TanqueEXI.BorderWidth = 0;
            tbl1_Cell3TanqueEXI.BorderWidthBottom = 0.75f;

            PdfPCell tbl1_Cell4TanqueEXI = new PdfPCell(new Phrase("Fondaje", FEncab));
            tbl1_Cell4TanqueEXI.BorderWidth = 0;
            tbl1_Cell4TanqueEXI.BorderWidthBottom = 0.75f;

            PdfPCell tbl1_Cell5TanqueEXI = new PdfPCell(new Phrase("Agua", FEncab));
            tbl1_Cell5TanqueEXI.BorderWidth = 0;
            tbl1_Cell5TanqueEXI.BorderWidthBottom = 0.75f;

            PdfPCell tbl1_Cell6TanqueEXI = new PdfPCell(new Phrase("Vol. Disponible", FEncab));
            tbl1_Cell6TanqueEXI.BorderWidth = 0;
            tbl1_Cell6TanqueEXI.BorderWidthBottom = 0.75f;

            PdfPCell tbl1_Cell7TanqueEXI = new PdfPCell(new Phrase("Vol. Extraccion", FEncab));
            tbl1_Cell7TanqueEXI.BorderWidth = 0;
            tbl1_Cell7TanqueEXI.BorderWidthBottom = 0.75f;

            PdfPCell tbl1_Cell8TanqueEXI = new PdfPCell(new Phrase("Vol. Recepcion", FEncab));
            tbl1_Cell8TanqueEXI.BorderWidth = 0;
            tbl1_Cell8TanqueEXI.BorderWidthBottom = 0.75f;

            PdfPCell tbl1_Cell9TanqueEXI = new PdfPCell(new Phrase("Temp", FEncab));
            tbl1_Cell9TanqueEXI.BorderWidth = 0;
            tbl1_Cell9TanqueEXI.BorderWidthBottom = 0.75f;

            PdfPCell tbl1_Cell10TanqueEXI = new PdfPCell(new Phrase("Esta Med.", FEncab));
            tbl1_Cell10TanqueEXI.BorderWidth = 0;
            tbl1_Cell10TanqueEXI.BorderWidthBottom = 0.75f;

            PdfPCell tbl1_Cell11TanqueEXI = new PdfPCell(new Phrase("Med. Ant.", FEncab));
            tbl1_Cell11TanqueEXI.BorderWidth = 0;
            tbl1_Cell11TanqueEXI.BorderWidthBottom = 0.75f;

            
            // PdfPTable fills cells left to right and starts a new row after every 11th cell. For
            // example, two EXI elements with 10 attributes each give 20 data cells: the first row
            // takes all 10 of the first element plus one of the second, and the remaining 9 form
            // an incomplete row.
            tbl1.AddCell(tbl1_Cell1TanqueEXI);
            tbl1.AddCell(tbl1_Cell2TanqueEXI);
            tbl1.AddCell(tbl1_Cell3TanqueEXI);
            tbl1.AddCell(tbl1_Cell4TanqueEXI);
            tbl1.AddCell(tbl1_Cell5TanqueEXI);
            tbl1.AddCell(tbl1_Cell6TanqueEXI);
            tbl1.AddCell(tbl1_Cell7TanqueEXI);
            tbl1.AddCell(tbl1_Cell8TanqueEXI);
            tbl1.AddCell(tbl1_Cell9TanqueEXI);
            tbl1.AddCell(tbl1_Cell10TanqueEXI);
            tbl1.AddCell(tbl1_Cell11TanqueEXI);

            //Datos
            while (nodoCV.MoveNext())
            {
                //copia navdatos
                XPathNavigator navNodoCV = nodoCV.Current.Clone();

                // Cells are filled in document attribute order, not by attribute name.
                navNodoCV.MoveToFirstAttribute();
                // If an element has no attributes, MoveToFirstAttribute leaves the navigator on
                // the element. Value is then the element's text content, so one cell is still
                // added.
                PdfPCell tbl1_Cell1 = new PdfPCell(new Phrase(navNodoCV.Value, FNormal));
                tbl1_Cell1.BorderWidth = 0;
                tbl1.AddCell(tbl1_Cell1);

                while (navNodoCV.MoveToNextAttribute())
                {
                    PdfPCell tbl1_Cell1Datos = new PdfPCell(new Phrase(navNodoCV.Value, FNormal));
                    tbl1_Cell1Datos.BorderWidth = 0;
                    tbl1.AddCell(tbl1_Cell1Datos);

                }
            }

            // The table is added only after all rows are built. With no EXI elements, only the
            // heading row appears.
            document.Add(tbl1);

            // REC uses labelled lines instead of a table, so its attribute count has no column
            // limit.
            nodoCV = navCV.Select("/controlesvolumetricos:ControlesVolumetricos/controlesvolumetricos:REC", nsmgrCV);

            document.Add(Chunk.NEWLINE);
            document.Add(new Paragraph("Datos REC:", FEspecial));

            while (nodoCV.MoveNext())
            {
                // The clone is moved across attributes, so the iterator's own Current node is
                // never disturbed and MoveNext keeps working.
                XPathNavigator navNodoCV = nodoCV.Current.Clone();

                // The first attribute is labelled as the receipt total and every later one as the
                // document total, whatever their names are.
                navNodoCV.MoveToFirstAttribute();

                // The label and value use different fonts, so they are separate chunks joined into
                // one phrase.
                Chunk glue1 = new Chunk("Total Recepcion: ", FEncab);
                Chunk glue2 = new Chunk(navNodoCV.Value, FNormal);
                Phrase phrase1 = new Phrase(glue1);
                phrase1.Add( glue2);
                document.Add(phrase1);
                // The empty paragraph ends the line so each label starts on its own line.
                document.Add(new Paragraph(""));                

                // For example, a REC element with three attributes prints one "Total Recepcion"
                // line followed by two "Total Documentos" lines.
                while (navNodoCV.MoveToNextAttribute())
                {
                    glue1 = new Chunk("Total Documentos: ", FEncab);
                    glue2 = new Chunk(navNodoCV.Value, FNormal);
                    phrase1 = new Phrase(glue1);
                    phrase1.Add(glue2);
                    document.Add(phrase1);
                    document.Add(new Paragraph(""));
                }
            }

            // Only direct VTA children of the root are selected. Their VTACabecera children are
            // handled by the next section.
            nodoCV = navCV.Select("/controlesvolumetricos:ControlesVolumetricos/controlesvolumetricos:VTA", nsmgrCV);

            document.Add(Chunk.NEWLINE);
            document.Add(new Paragraph("Datos VTA:", FEspecial));

            while (nodoCV.MoveNext())
            {
                //copia navdatos
                XPathNavigator navNodoCV = nodoCV.Current.Clone();

                // Only the first VTA attribute is printed. Any others are ignored.
                navNodoCV.MoveToFirstAttribute();
                
                Chunk glue1 = new Chunk("Num Total Registros Detalle: ", FEncab);
                Chunk glue2 = new Chunk(navNodoCV.Value, FNormal);
                Phrase phrase1 = new Phrase(glue1);
                phrase1.Add(glue2);
                document.Add(phrase1);
                document.Add(new Paragraph(""));
            }

            // This path collects the VTACabecera children of every VTA element into one sequence
            // in document order. As a result, all headers land in one table and one set of totals.
            nodoCV = navCV.Select("/controlesvolumetricos:ControlesVolumetricos/controlesvolumetricos:VTA/controlesvolumetricos:VTACabecera", nsmgrCV);

            document.Add(Chunk.NEWLINE);
            document.Add(new Paragraph("Datos VTACabecera:", FEspecial));

            // There are 6 columns, so each VTACabecera needs exactly 6 attributes for the rows to
            // line up.
            PdfPTable tbl2 = new PdfPTable(6);
            // Six equal-width columns. As with the EXI table, a header with a different attribute
            // count shifts every later row.
            tbl2.WidthPercentage = 100;

            //cabeceras            
            PdfPCell tbl2_Cell1TanqueVTA = new PdfPCell(new Phrase("Total Reg. Det.", FEncab));
            tbl2_Cell1TanqueVTA.BorderWidth = 0;
            tbl2_Cell1TanqueVTA.BorderWidthBottom = 0.75f;

            PdfPCell tbl2_Cell2TanqueVTA = new PdfPCell(new Phrase("Dispensario", FEncab));
            tbl2_Cell2TanqueVTA.BorderWidth = 0;
            tbl2_Cell2TanqueVTA.BorderWidthBottom = 0.75f;

            PdfPCell tbl2_Cell3TanqueVTA = new PdfPCell(new Phrase("Manguera", FEncab));
            tbl2_Cell3TanqueVTA.BorderWidth = 0;
            tbl2_Cell3TanqueVTA.BorderWidthBottom = 0.75f;

            PdfPCell tbl2_Cell4TanqueVTA = new PdfPCell(new Phrase("Producto PMX", FEncab));
            tbl2_Cell4TanqueVTA.BorderWidth = 0;
            tbl2_Cell4TanqueVTA.BorderWidthBottom = 0.75f;

            PdfPCell tbl2_Cell5TanqueVTA = new PdfPCell(new Phrase("Sum. Vol. Desp.", FEncab));
            tbl2_Cell5TanqueVTA.BorderWidth = 0;
            tbl2_Cell5TanqueVTA.BorderWidthBottom = 0.75f;

            PdfPCell tbl2_Cell6TanqueVTA = new PdfPCell(new Phrase("Sum. Ventas", FEncab));
            tbl2_Cell6TanqueVTA.BorderWidth = 0;
            tbl2_Cell6TanqueVTA.BorderWidthBottom = 0.75f;

            tbl2.AddCell(tbl2_Cell1TanqueVTA);
            tbl2.AddCell(tbl2_Cell2TanqueVTA);
            tbl2.AddCell(tbl2_Cell3TanqueVTA);
            tbl2.AddCell(tbl2_Cell4TanqueVTA);
            tbl2.AddCell(tbl2_Cell5TanqueVTA);
            tbl2.AddCell(tbl2_Cell6TanqueVTA);

            // claveName keeps its value between VTACabecera elements and is not reset. A header
            // without claveProductoPEMEX adds its amounts to the previous header's product.
            String claveName = "";
            // The sum variables hold dispensed volume per product, and the tot variables hold
            // sales amounts per product. All start at zero, so a product with no matching headers
            // prints 0.
            Double sumVenta32011 = 0;
            Double sumVenta32012 = 0;
            Double sumVenta34006 = 0;
            Double totVenta32011 = 0;
            Double totVenta32012 = 0;
            Double totVenta34006 = 0;

            //Datos
            while (nodoCV.MoveNext())
            {
                //copia navdatos
                XPathNavigator navNodoCV = nodoCV.Current.Clone();

                // The first attribute is only printed. It is never checked for the product key or
                // the amounts, so those must come later.
                navNodoCV.MoveToFirstAttribute();
                // The first attribute's cell is added here, and each later attribute adds one more
                // cell in the loop below.
                PdfPCell tbl2_Cell1 = new PdfPCell(new Phrase(navNodoCV.Value, FNormal));
                tbl2_Cell1.BorderWidth = 0;
                tbl2.AddCell(tbl2_Cell1);

                while (navNodoCV.MoveToNextAttribute())
                {
                    PdfPCell tbl2_Cell1Datos = new PdfPCell(new Phrase(navNodoCV.Value, FNormal));
                    tbl2_Cell1Datos.BorderWidth = 0;
                    tbl2.AddCell(tbl2_Cell1Datos);

                    // claveProductoPEMEX must come before the two sums in attribute order.
                    // Otherwise the sums go to the product of an earlier header, or are dropped.
                    if (navNodoCV.Name == "claveProductoPEMEX")
                    {
                        // Example: headers (claveProductoPEMEX 32011, sumatoriaVolumenDespachado
                        // 100.5), (32011, 49.5) and (32012, 20) leave sumVenta32011 at 150 and
                        // sumVenta32012 at 20. Any sums read before the first key is seen match
                        // none of the keys, because claveName starts empty.
                        claveName = navNodoCV.Value;
                    }

                    if (navNodoCV.Name == "sumatoriaVolumenDespachado")
                    {
                        // Products other than these three keys still appear in the table but are
                        // left out of the totals.
                        if (claveName == "32011")
                        {
                            sumVenta32011 = sumVenta32011 + Convert.ToDouble(navNodoCV.Value, CultureInfo.InvariantCulture);
                        }
                        else if (claveName == "32012")
                        {
                            sumVenta32012 = sumVenta32012 + Convert.ToDouble(navNodoCV.Value, CultureInfo.InvariantCulture);
                        }
                        else if (claveName == "34006")
                        {
                            sumVenta34006 = sumVenta34006 + Convert.ToDouble(navNodoCV.Value, CultureInfo.InvariantCulture);
                        }
                    }

                    // Sales amounts follow the same claveName routing as volumes, so both sums for
                    // a header go to the same product.
                    if (navNodoCV.Name == "sumatoriaVentas")
                    {
                        if (claveName == "32011")
                        {
                            totVenta32011 = totVenta32011 + Convert.ToDouble(navNodoCV.Value, CultureInfo.InvariantCulture);
                        }
                        else if (claveName == "32012")
                        {
                            totVenta32012 = totVenta32012 + Convert.ToDouble(navNodoCV.Value, CultureInfo.InvariantCulture);
                        }
                        else if (claveName == "34006")
                        {
                            totVenta34006 = totVenta34006 + Convert.ToDouble(navNodoCV.Value, CultureInfo.InvariantCulture);
                        }
                    }
                }
            }

            // All VTACabecera rows are in the table before it is added, and the totals below
            // follow it.
            document.Add(tbl2);

            // All three products get a totals line in fixed order, even when their sums are zero.
            Chunk glue3 = new Chunk("Total Vol. Despachado 32011: ", FEncab);
            // The number is formatted with the current culture's default double format, with no
            // rounding.
            Chunk glue4 = new Chunk(sumVenta32011+ " lts.", FNormal);
            Phrase phrase2 = new Phrase(glue3);
            phrase2.Add(glue4);
            document.Add(phrase2);

            // The leading space keeps the sales label apart from the volume value, because both
            // phrases run on the same line until the empty paragraph.
            glue3 = new Chunk(" Total Ventas 32011: ", FEncab);
            // No currency formatting is applied. Under a culture with '.' as the decimal
            // separator, 1234.5 prints as "$1234.5", with no thousands separator and no fixed
            // decimals.
            glue4 = new Chunk("$"+totVenta32011, FNormal);
            phrase2 = new Phrase(glue3);
            phrase2.Add(glue4);
            document.Add(phrase2);
            document.Add(new Paragraph(""));

            // Same layout as the 32011 line, using the 32012 sums.
            glue3 = new Chunk("Total Vol. Despachado 32012: ", FEncab);
            glue4 = new Chunk(sumVenta32012 + " lts.", FNormal);
            phrase2 = new Phrase(glue3);
            phrase2.Add(glue4);
            document.Add(phrase2);

            glue3 = new Chunk(" Total Ventas 32012: ", FEncab);
            glue4 = new Chunk("$" + totVenta32012, FNormal);
            phrase2 = new Phrase(glue3);
            phrase2.Add(glue4);
            document.Add(phrase2);
            document.Add(new Paragraph(""));

            // Same layout again for 34006, the last of the three product keys the totals
            // recognize.
            glue3 = new Chunk("Total Vol. Despachado 34006: ", FEncab);
            glue4 = new Chunk(sumVenta34006 + " lts.", FNormal);
            phrase2 = new Phrase(glue3);
            phrase2.Add(glue4);
            document.Add(phrase2);

            glue3 = new Chunk(" Total Ventas 34006: ", FEncab);
            glue4 = new Chunk("$" + totVenta34006, FNormal);
            phrase2 = new Phrase(glue3);
            phrase2.Add(glue4);
            document.Add(phrase2);
            document.Add(new Paragraph(""));

            // The tank and dispenser tables always start on a new page.
            document.Add(Chunk.NEXTPAGE);

            // TQS elements are read from the root only, after the page break.
            nodoCV = navCV.Select("/controlesvolumetricos:ControlesVolumetricos/controlesvolumetricos:TQS", nsmgrCV);

            document.Add(Chunk.NEWLINE);
            document.Add(new Paragraph("Datos TQS:", FEspecial));

            // There are 8 columns, so each TQS element needs exactly 8 attributes.
            PdfPTable tbl3 = new PdfPTable(8);
            // Eight equal-width columns that span the full width inside the margins.
            tbl3.WidthPercentage = 100;

            //cabeceras            
            PdfPCell tbl3_Cell1TanqueTQS = new PdfPCell(new Phrase("Tanque", FEncab));
            tbl3_Cell1TanqueTQS.BorderWidth = 0;
            tbl3_Cell1TanqueTQS.BorderWidthBottom = 0.75f;

            PdfPCell tbl3_Cell2TanqueTQS = new PdfPCell(new Phrase("Clave PMX", FEncab));
            tbl3_Cell2TanqueTQS.BorderWidth = 0;
            tbl3_Cell2TanqueTQS.BorderWidthBottom = 0.75f;

            PdfPCell tbl3_Cell3TanqueTQS = new PdfPCell(new Phrase("Capacidad Total", FEncab));
            tbl3_Cell3TanqueTQS.BorderWidth = 0;
            tbl3_Cell3TanqueTQS.BorderWidthBottom = 0.75f;

            PdfPCell tbl3_Cell4TanqueTQS = new PdfPCell(new Phrase("Capacidad Operativa", FEncab));
            tbl3_Cell4TanqueTQS.BorderWidth = 0;
            tbl3_Cell4TanqueTQS.BorderWidthBottom = 0.75f;

            PdfPCell tbl3_Cell5TanqueTQS = new PdfPCell(new Phrase("Capacidad Util", FEncab));
            tbl3_Cell5TanqueTQS.BorderWidth = 0;
            tbl3_Cell5TanqueTQS.BorderWidthBottom = 0.75f;

            PdfPCell tbl3_Cell6TanqueTQS = new PdfPCell(new Phrase("Fondaje", FEncab));
            tbl3_Cell6TanqueTQS.BorderWidth = 0;
            tbl3_Cell6TanqueTQS.BorderWidthBottom = 0.75f;

            PdfPCell tbl3_Cell7TanqueTQS = new PdfPCell(new Phrase("Vol. Minimo Op.", FEncab));
            tbl3_Cell7TanqueTQS.BorderWidth = 0;
            tbl3_Cell7TanqueTQS.BorderWidthBottom = 0.75f;

            PdfPCell tbl3_Cell8TanqueTQS = new PdfPCell(new Phrase("Estado", FEncab));
            tbl3_Cell8TanqueTQS.BorderWidth = 0;
            tbl3_Cell8TanqueTQS.BorderWidthBottom = 0.75f;

            // The headings are added before any data, so they take the first row of the 8-column
            // grid.
            tbl3.AddCell(tbl3_Cell1TanqueTQS);
            tbl3.AddCell(tbl3_Cell2TanqueTQS);
            tbl3.AddCell(tbl3_Cell3TanqueTQS);
            tbl3.AddCell(tbl3_Cell4TanqueTQS);
            tbl3.AddCell(tbl3_Cell5TanqueTQS);
            tbl3.AddCell(tbl3_Cell6TanqueTQS);
            tbl3.AddCell(tbl3_Cell7TanqueTQS);
            tbl3.AddCell(tbl3_Cell8TanqueTQS);

            //Datos
            while (nodoCV.MoveNext())
            {
                //copia navdatos
                XPathNavigator navNodoCV = nodoCV.Current.Clone();

                navNodoCV.MoveToFirstAttribute();
                // As in the other tables, the first attribute becomes the first cell of the row
                // and later attributes follow in order.
                PdfPCell tbl3_Cell1 = new PdfPCell(new Phrase(navNodoCV.Value, FNormal));
                tbl3_Cell1.BorderWidth = 0;
                tbl3.AddCell(tbl3_Cell1);

                while (navNodoCV.MoveToNextAttribute())
                {
                    PdfPCell tbl3_Cell1Datos = new PdfPCell(new Phrase(navNodoCV.Value, FNormal));
                    tbl3_Cell1Datos.BorderWidth = 0;
                    tbl3.AddCell(tbl3_Cell1Datos);
                }
            }

            document.Add(tbl3);

            // DIS is the last section, and its table is the final content before Close.
            nodoCV = navCV.Select("/controlesvolumetricos:ControlesVolumetricos/controlesvolumetricos:DIS", nsmgrCV);

            document.Add(Chunk.NEWLINE);
            document.Add(new Paragraph("Datos DIS:", FEspecial));

            // There are 3 columns, so each DIS element needs exactly 3 attributes.
            PdfPTable tbl4 = new PdfPTable(3);
            // Three equal-width columns, filled three cells per row.
            tbl4.WidthPercentage = 100;

            //cabeceras            
            PdfPCell tbl4_Cell1TanqueDIS = new PdfPCell(new Phrase("Dispensario", FEncab));
            tbl4_Cell1TanqueDIS.BorderWidth = 0;
            tbl4_Cell1TanqueDIS.BorderWidthBottom = 0.75f;

            PdfPCell tbl4_Cell2TanqueDIS = new PdfPCell(new Phrase("Manguera", FEncab));
            tbl4_Cell2TanqueDIS.BorderWidth = 0;
            tbl4_Cell2TanqueDIS.BorderWidthBottom = 0.75f;

            PdfPCell tbl4_Cell3TanqueDIS = new PdfPCell(new Phrase("Clave PMX", FEncab));
            tbl4_Cell3TanqueDIS.BorderWidth = 0;
            tbl4_Cell3TanqueDIS.BorderWidthBottom = 0.75f;

            tbl4.AddCell(tbl4_Cell1TanqueDIS);
            tbl4.AddCell(tbl4_Cell2TanqueDIS);
            tbl4.AddCell(tbl4_Cell3TanqueDIS);

            //Datos
            while (nodoCV.MoveNext())
            {
                //copia navdatos
                XPathNavigator navNodoCV = nodoCV.Current.Clone();

                // An element without attributes still yields one cell with its text content. This
                // shifts later DIS rows by one column.
                navNodoCV.MoveToFirstAttribute();
                PdfPCell tbl4_Cell1 = new PdfPCell(new Phrase(navNodoCV.Value, FNormal));
                tbl4_Cell1.BorderWidth = 0;
                tbl4.AddCell(tbl4_Cell1);

                while (navNodoCV.MoveToNextAttribute())
                {
                    PdfPCell tbl4_Cell1Datos = new PdfPCell(new Phrase(navNodoCV.Value, FNormal));
                    tbl4_Cell1Datos.BorderWidth = 0;
                    tbl4.AddCell(tbl4_Cell1Datos);
                }
            }

            // Added before Close. Content added after Close would not be written.
            document.Add(tbl4);

            // Close writes the PDF to the file. Without it the file is left incomplete.
            document.Close();

            // The path is relative, so a caller resolves it against the current working directory
            // when it uses the name. No value is returned when any step above throws.
            return pdfFile;
        }
    }
}

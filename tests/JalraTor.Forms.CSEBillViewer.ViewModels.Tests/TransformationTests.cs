/*
 * Checks that a Cross Industry Invoice is turned into HTML in two XSLT passes through Saxon.Api.
 * The first stylesheet maps the invoice to intermediate XML text, which is parsed again and handed
 * to the second stylesheet. Both passes go through Apply, which compiles a stylesheet from the xsl
 * folder beside the test assembly and returns its output as a string.
 */
using Saxon.Api;
using System;
using System.IO;
using Xunit;

namespace JalraTor.Forms.CSEBillViewer.Tests
{
    public class TransformationTests
    {
        /// <summary>
        /// The stylesheets are looked up next to the built test assembly, so the xsl folder has to
        /// be in the test output directory.
        /// </summary>
        private static readonly string XslDir = Path.Combine(Path.GetDirectoryName(typeof(TransformationTests).Assembly.Location), "xsl");

        /// <summary>One pass as vmCSEBillViewer.PerformTransformation runs it: the writer is read back unflushed.</summary>
        private static string Apply(Processor processor, DocumentBuilder builder, XdmNode input, string xsl)
        {
            XsltCompiler compiler = processor.NewXsltCompiler();
            // The base URI lets relative xsl:include and xsl:import in the stylesheet resolve from
            // the stylesheet's own folder.
            compiler.BaseUri = new Uri(xsl);
            Xslt30Transformer transformer = compiler.Compile(File.OpenRead(xsl)).Load30();
            transformer.GlobalContextItem = input;
            var ms = new MemoryStream();
            Serializer serializer = processor.NewSerializer();
            serializer.SetOutputWriter(new StreamWriter(ms));
            transformer.ApplyTemplates(input, serializer);
            // Writing leaves the stream at its end, so without rewinding ReadToEnd would return an
            // empty string.
            ms.Position = 0;
            return new StreamReader(ms).ReadToEnd();
        }

        [Fact]
        public void CiiInvoiceIsRenderedAsHtmlInTwoPasses()
        {
            // A GUID name keeps test runs from sharing the file, and the finally block deletes it
            // even when an assertion fails.
            string file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") + ".xml");
            File.WriteAllText(file, "<rsm:CrossIndustryInvoice xmlns:rsm=\"urn:un:unece:uncefact:data:standard:CrossIndustryInvoice:100\" xmlns:ram=\"urn:un:unece:uncefact:data:standard:ReusableAggregateBusinessInformationEntity:100\">" +
                "<rsm:ExchangedDocument><ram:ID>RE-4711</ram:ID></rsm:ExchangedDocument>" +
                "<rsm:SupplyChainTradeTransaction><ram:GrandTotalAmount currencyID=\"EUR\">119.00</ram:GrandTotalAmount></rsm:SupplyChainTradeTransaction>" +
                "</rsm:CrossIndustryInvoice>");
            try
            {
                var processor = new Processor();
                DocumentBuilder builder = processor.NewDocumentBuilder();
                builder.BaseUri = new Uri(file);
                string passedOn = Apply(processor, builder, builder.Build(File.OpenRead(file)), Path.Combine(XslDir, "cii-xr.xsl"));
                // The second pass parses the first pass's text, and the builder still carries the
                // temporary file's BaseUri.
                string html = Apply(processor, builder, builder.Build(new StringReader(passedOn)), Path.Combine(XslDir, "xrechnung-html.xsl"));

                Assert.StartsWith("<html>", html.TrimStart());
                Assert.Contains("<title>CrossIndustryInvoice</title>", html);
                Assert.Contains("<b>ID</b>: RE-4711", html);
                Assert.Contains("<b>GrandTotalAmount</b>: 119.00 [currencyID=EUR]", html);
            }
            finally
            {
                File.Delete(file);
            }
        }
    }
}

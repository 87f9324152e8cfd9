// Stand-in for Saxon-HE for .NET (Saxon.Api): parses with XPathDocument and transforms with .NET's XslCompiledTransform (XSLT 1.0 only).
using System;
using System.IO;
using System.Xml;
using System.Xml.XPath;
using System.Xml.Xsl;

namespace Saxon.Api
{
    /// <summary>Creates the builder, compiler and serializer of one transformation.</summary>
    public class Processor
    {
        public DocumentBuilder NewDocumentBuilder() { return new DocumentBuilder(); }
        public XsltCompiler NewXsltCompiler() { return new XsltCompiler(); }
        public Serializer NewSerializer() { return new Serializer(); }
    }

    /// <summary>A parsed source document.</summary>
    public class XdmNode
    {
        internal XPathDocument Document;
        internal XdmNode(XPathDocument document) { Document = document; }
    }

    /// <summary>Parses a source document; BaseUri is the document's own address.</summary>
    public class DocumentBuilder
    {
        public Uri BaseUri { get; set; }

        public XdmNode Build(Stream input)
        {
            return Build(XmlReader.Create(input, ReaderSettings(), BaseUri?.AbsoluteUri));
        }

        public XdmNode Build(TextReader input)
        {
            return Build(XmlReader.Create(input, ReaderSettings(), BaseUri?.AbsoluteUri));
        }

        private static XdmNode Build(XmlReader reader)
        {
            using (reader)
                return new XdmNode(new XPathDocument(reader));
        }

        private static XmlReaderSettings ReaderSettings()
        {
            return new XmlReaderSettings { DtdProcessing = DtdProcessing.Ignore, XmlResolver = null, CloseInput = true };
        }
    }

    /// <summary>Compiles a stylesheet; BaseUri resolves its xsl:include and xsl:import.</summary>
    public class XsltCompiler
    {
        public Uri BaseUri { get; set; }

        public XsltExecutable Compile(Stream stylesheet)
        {
            var transform = new XslCompiledTransform();
            var settings = new XmlReaderSettings { DtdProcessing = DtdProcessing.Ignore, CloseInput = true };
            using (XmlReader reader = XmlReader.Create(stylesheet, settings, BaseUri?.AbsoluteUri))
                transform.Load(reader, XsltSettings.Default, new XmlUrlResolver());
            return new XsltExecutable(transform);
        }
    }

    /// <summary>A compiled stylesheet.</summary>
    public class XsltExecutable
    {
        private readonly XslCompiledTransform _transform;
        internal XsltExecutable(XslCompiledTransform transform) { _transform = transform; }

        public Xslt30Transformer Load30() { return new Xslt30Transformer(_transform); }
    }

    /// <summary>Applies the stylesheet's templates to a document and serializes the result.</summary>
    public class Xslt30Transformer
    {
        private readonly XslCompiledTransform _transform;
        internal Xslt30Transformer(XslCompiledTransform transform) { _transform = transform; }

        public XdmNode GlobalContextItem { get; set; }

        /// <summary>Writes the result by the stylesheet's xsl:output settings and flushes the writer.</summary>
        public void ApplyTemplates(XdmNode selection, Serializer destination)
        {
            _transform.Transform(selection.Document, null, destination.Writer);
            destination.Writer.Flush();
        }
    }

    /// <summary>Where a transformation writes its result.</summary>
    public class Serializer
    {
        internal TextWriter Writer;

        public void SetOutputWriter(TextWriter writer) { Writer = writer; }
    }
}

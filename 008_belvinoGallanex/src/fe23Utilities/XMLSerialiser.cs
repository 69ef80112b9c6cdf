/*
 * Converts objects to and from XML text with XmlSerializer, working entirely in memory through
 * string writers and readers.
 */
using System.IO;
using System.Xml;
using System.Xml.Serialization;

namespace belvino.Gallanex.fe23Utilities
{
    public static class XMLSerialiser
    {
        public static string Serialise<ourType>(ourType Obj)
        {
            using (StringWriter textWriter = new StringWriter())
            {
                var xmlSerializer = new XmlSerializer(typeof(ourType));
                xmlSerializer.Serialize(textWriter, Obj);
                // The buffered XML is read out before the using block disposes the writer.
                return textWriter.GetStringBuilder().ToString();
            }
        }

        public static ourType Deserialise<ourType>(string XML)
        {
            // The reader ignores DTDs and has no resolver, so DOCTYPE declarations are skipped and
            // external references are not fetched.
            using (TextReader textReader = new StringReader(XML))
            using (XmlReader xmlReader = XmlReader.Create(textReader, new XmlReaderSettings { DtdProcessing = DtdProcessing.Ignore, XmlResolver = null }))
            {
                XmlSerializer deserializer = new XmlSerializer(typeof(ourType));
                // Deserialize throws InvalidOperationException when the XML is malformed or its
                // root element does not match ourType.
                return (ourType)deserializer.Deserialize(xmlReader);
            }
        }
    }
}

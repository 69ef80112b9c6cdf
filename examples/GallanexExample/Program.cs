/*
 * Builds three SizeLocationDetails entries with an active type, passes them through XMLSerialiser
 * as a string into a new object, then prints the XML and the restored values.
 */
using System;
using System.Drawing;
using belvino.Gallanex;
using belvino.Gallanex.fe23Utilities;

// Fills a SizeLocation, writes it to XML and reads it back.
static class Program
{
    static void Main()
    {
        var sizes = new SizeLocation
        {
            ActiveSizeLocation = SizeLocationType.Med,
            Max = new SizeLocationDetails { Location = new Point(0, 0), Size = new Size(1024, 768) },
            Med = new SizeLocationDetails { Location = new Point(100, 80), Size = new Size(640, 480) },
            Min = new SizeLocationDetails { Location = new Point(200, 160), Size = new Size(320, 240) },
        };
        string xml = XMLSerialiser.Serialise(sizes);
        Console.WriteLine(xml);
        // The XML string is the only argument, so the result type comes from the type argument.
        var back = XMLSerialiser.Deserialise<SizeLocation>(xml);
        Console.WriteLine($"read back: active {back.ActiveSizeLocation}, at {back.GetActive().Location}, size {back.GetActive().Size}");
    }
}

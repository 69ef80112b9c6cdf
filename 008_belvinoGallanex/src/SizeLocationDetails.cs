/*
 * Holds one screen position and one size as a settable pair of System.Drawing values.
 */
using System.Drawing;

namespace belvino.Gallanex
{
    public class SizeLocationDetails
    {
        public Point Location { get; set; }
        public Size Size { get; set; }
    }
}

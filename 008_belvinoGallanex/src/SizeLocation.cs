/*
 * Holds three stored size-and-position presets and a selector naming the one in use; GetActive
 * resolves that selector through Get, which maps each enum member to its matching property.
 */
using System;

namespace belvino.Gallanex
{
    [Serializable]
    public class SizeLocation
    {
        /// <summary>
        /// Starts at Max, so GetActive returns the Max details until this is changed.
        /// </summary>
        public SizeLocationType ActiveSizeLocation { get; set; } = SizeLocationType.Max;

        public SizeLocationDetails Max { get; set; }
        public SizeLocationDetails Med { get; set; }
        public SizeLocationDetails Min { get; set; }

        public SizeLocationDetails Get(SizeLocationType Size)
        {
            switch (Size)
            {
                case SizeLocationType.Max: { return this.Max; }
                case SizeLocationType.Med: { return this.Med; }
                case SizeLocationType.Min: { return this.Min; }
                // Reached only by values outside the three members, such as a cast integer 3,
                // which yields null.
                default: { return null; }
            }
        }

        public SizeLocationDetails GetActive()
        {
            return this.Get(this.ActiveSizeLocation);
        }
    }
}

/*
 * Enumerations shared across the namespace: supported aircraft, three preset size levels and
 * display kinds, each with an explicit integer value.
 */
namespace belvino.Gallanex
{
    public enum AircraftTypes
    {
        /// <summary>
        /// Unsupported is 0, so an uninitialised field of this type reads as unsupported.
        /// </summary>
        Unsupported = 0, A10C = 1, KA50 = 2
    }

    public enum SizeLocationType
    {
        Max = 0, Med = 1, Min = 2
    }

    public enum DisplayTypes
    {
        A10CDU = 0,
        A10LeftMFCD = 1,
        A10RightMFCD = 2,
        A10RWR = 3,
        A10CMSC = 4,
        A10CMSP = 5,
        A10Clock = 6,
        A10UHFRepeater = 7,
        KA50Shkval = 8,
        KA50ABRIS = 9,
        Kneeboard = 10
    }
}

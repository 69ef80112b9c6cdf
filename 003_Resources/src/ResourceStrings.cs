/*
 * Holds 111 strings as one UTF-8 byte array that is unmasked once in place, and hands each string
 * out through a numbered getter that decodes it on first use. The static constructor allocates the
 * cache and runs the unmasking loop, and the language runs it before any getter can touch either
 * field. Each getter checks its own cache slot and, on a miss, calls DecodeString with a fixed
 * index, byte offset and byte length. The slices sit back to back in the array, so each offset is
 * the previous offset plus the previous length. DecodeString stores its result in the slot, so
 * later calls skip decoding.
 */
using System.Runtime.InteropServices;
using System.Text;

namespace Resources
{
	[StructLayout(LayoutKind.Auto, CharSet = CharSet.Auto)]
	internal class ResourceStrings
	{
		/// <summary>
		/// Starts out masked and is unmasked in place by the static constructor, so after type
		/// initialization it holds plain UTF-8 bytes for all 111 strings, back to back. Its 1268
		/// bytes equal the last getter's offset 1253 plus length 15. Any slice a getter adds must
		/// stay inside this length, and the offsets of later getters would need shifting if bytes
		/// were inserted.
		/// </summary>
		internal static byte[] EncodedData;

		/// <summary>
		/// Has one slot per getter, indexed 0 to 110, and a null slot means the string has not been
		/// decoded yet. Nothing clears a slot once it is filled, so each string is decoded at most
		/// once per successful first call.
		/// </summary>
		internal static string[] Cache;

		/// <summary>
		/// Decodes length bytes starting at offset and stores the result in Cache[index] before
		/// returning it. The length counts bytes, not characters, so a slice holding multibyte
		/// UTF-8 sequences gives a shorter string. If offset plus length ran past the array,
		/// Encoding.GetString would throw and the slot would stay null.
		/// </summary>
		private static string DecodeString(int index, int offset, int length)
		{
			// The store into the cache and the local both come from one assignment expression. The
			// slot is filled before the method returns, so the next call through the getter finds
			// a non-null value and never reaches this method again.
			string text = (ResourceStrings.Cache[index] = Encoding.UTF8.GetString(ResourceStrings.EncodedData, offset, length));
			return text;
		}

		/// <summary>
		/// Every getter has this same shape, with the cache index equal to the number in its name.
		/// The null-coalescing operator returns the cached string when present and only otherwise
		/// calls DecodeString.
		/// </summary>
		public static string GetString0()
		{
			// Covers bytes 0 through 24, the first 25 bytes of the array.
			return ResourceStrings.Cache[0] ?? ResourceStrings.DecodeString(0, 0, 25);
		}

		public static string GetString1()
		{
			// Starts at 25 because string 0 ended there (0 + 25). The same rule links every
			// neighbouring pair, for example 26 + 5 = 31 for GetString3.
			return ResourceStrings.Cache[1] ?? ResourceStrings.DecodeString(1, 25, 1);
		}

		public static string GetString2()
		{
			return ResourceStrings.Cache[2] ?? ResourceStrings.DecodeString(2, 26, 5);
		}

		public static string GetString3()
		{
			return ResourceStrings.Cache[3] ?? ResourceStrings.DecodeString(3, 31, 1);
		}

		public static string GetString4()
		{
			return ResourceStrings.Cache[4] ?? ResourceStrings.DecodeString(4, 32, 3);
		}

		public static string GetString5()
		{
			return ResourceStrings.Cache[5] ?? ResourceStrings.DecodeString(5, 35, 10);
		}

		public static string GetString6()
		{
			return ResourceStrings.Cache[6] ?? ResourceStrings.DecodeString(6, 45, 10);
		}

		public static string GetString7()
		{
			return ResourceStrings.Cache[7] ?? ResourceStrings.DecodeString(7, 55, 12);
		}

		public static string GetString8()
		{
			return ResourceStrings.Cache[8] ?? ResourceStrings.DecodeString(8, 67, 13);
		}

		public static string GetString9()
		{
			return ResourceStrings.Cache[9] ?? ResourceStrings.DecodeString(9, 80, 6);
		}

		public static string GetString10()
		{
			return ResourceStrings.Cache[10] ?? ResourceStrings.DecodeString(10, 86, 9);
		}

		public static string GetString11()
		{
			return ResourceStrings.Cache[11] ?? ResourceStrings.DecodeString(11, 95, 9);
		}

		public static string GetString12()
		{
			// Reads bytes 104 through 127, and GetString13 then picks up at 128.
			return ResourceStrings.Cache[12] ?? ResourceStrings.DecodeString(12, 104, 24);
		}

		public static string GetString13()
		{
			return ResourceStrings.Cache[13] ?? ResourceStrings.DecodeString(13, 128, 10);
		}

		public static string GetString14()
		{
			return ResourceStrings.Cache[14] ?? ResourceStrings.DecodeString(14, 138, 3);
		}

		public static string GetString15()
		{
			return ResourceStrings.Cache[15] ?? ResourceStrings.DecodeString(15, 141, 3);
		}

		public static string GetString16()
		{
			return ResourceStrings.Cache[16] ?? ResourceStrings.DecodeString(16, 144, 23);
		}

		public static string GetString17()
		{
			return ResourceStrings.Cache[17] ?? ResourceStrings.DecodeString(17, 167, 10);
		}

		public static string GetString18()
		{
			return ResourceStrings.Cache[18] ?? ResourceStrings.DecodeString(18, 177, 7);
		}

		public static string GetString19()
		{
			return ResourceStrings.Cache[19] ?? ResourceStrings.DecodeString(19, 184, 3);
		}

		public static string GetString20()
		{
			return ResourceStrings.Cache[20] ?? ResourceStrings.DecodeString(20, 187, 11);
		}

		public static string GetString21()
		{
			return ResourceStrings.Cache[21] ?? ResourceStrings.DecodeString(21, 198, 9);
		}

		public static string GetString22()
		{
			return ResourceStrings.Cache[22] ?? ResourceStrings.DecodeString(22, 207, 7);
		}

		public static string GetString23()
		{
			return ResourceStrings.Cache[23] ?? ResourceStrings.DecodeString(23, 214, 3);
		}

		public static string GetString24()
		{
			return ResourceStrings.Cache[24] ?? ResourceStrings.DecodeString(24, 217, 7);
		}

		public static string GetString25()
		{
			return ResourceStrings.Cache[25] ?? ResourceStrings.DecodeString(25, 224, 10);
		}

		public static string GetString26()
		{
			return ResourceStrings.Cache[26] ?? ResourceStrings.DecodeString(26, 234, 10);
		}

		public static string GetString27()
		{
			return ResourceStrings.Cache[27] ?? ResourceStrings.DecodeString(27, 244, 24);
		}

		public static string GetString28()
		{
			return ResourceStrings.Cache[28] ?? ResourceStrings.DecodeString(28, 268, 17);
		}

		public static string GetString29()
		{
			return ResourceStrings.Cache[29] ?? ResourceStrings.DecodeString(29, 285, 11);
		}

		public static string GetString30()
		{
			return ResourceStrings.Cache[30] ?? ResourceStrings.DecodeString(30, 296, 3);
		}

		public static string GetString31()
		{
			return ResourceStrings.Cache[31] ?? ResourceStrings.DecodeString(31, 299, 3);
		}

		public static string GetString32()
		{
			// Has a length of zero, so it decodes no bytes and gets an empty string. That string
			// is non-null, so it is still cached and the next call returns it without decoding.
			return ResourceStrings.Cache[32] ?? ResourceStrings.DecodeString(32, 302, 0);
		}

		public static string GetString33()
		{
			// Starts at the same offset 302 as GetString32, because a zero-length slice does not
			// move the running offset forward.
			return ResourceStrings.Cache[33] ?? ResourceStrings.DecodeString(33, 302, 1);
		}

		public static string GetString34()
		{
			return ResourceStrings.Cache[34] ?? ResourceStrings.DecodeString(34, 303, 1);
		}

		public static string GetString35()
		{
			// Has the longest slice at 51 bytes, covering 304 through 354. GetString36 then starts
			// at 304 + 51 = 355.
			return ResourceStrings.Cache[35] ?? ResourceStrings.DecodeString(35, 304, 51);
		}

		public static string GetString36()
		{
			return ResourceStrings.Cache[36] ?? ResourceStrings.DecodeString(36, 355, 38);
		}

		public static string GetString37()
		{
			return ResourceStrings.Cache[37] ?? ResourceStrings.DecodeString(37, 393, 11);
		}

		public static string GetString38()
		{
			return ResourceStrings.Cache[38] ?? ResourceStrings.DecodeString(38, 404, 12);
		}

		public static string GetString39()
		{
			return ResourceStrings.Cache[39] ?? ResourceStrings.DecodeString(39, 416, 15);
		}

		public static string GetString40()
		{
			return ResourceStrings.Cache[40] ?? ResourceStrings.DecodeString(40, 431, 24);
		}

		public static string GetString41()
		{
			return ResourceStrings.Cache[41] ?? ResourceStrings.DecodeString(41, 455, 7);
		}

		public static string GetString42()
		{
			return ResourceStrings.Cache[42] ?? ResourceStrings.DecodeString(42, 462, 18);
		}

		public static string GetString43()
		{
			// Covers 42 bytes from 480, ending just before 522, where GetString44 begins.
			return ResourceStrings.Cache[43] ?? ResourceStrings.DecodeString(43, 480, 42);
		}

		public static string GetString44()
		{
			return ResourceStrings.Cache[44] ?? ResourceStrings.DecodeString(44, 522, 12);
		}

		public static string GetString45()
		{
			return ResourceStrings.Cache[45] ?? ResourceStrings.DecodeString(45, 534, 37);
		}

		public static string GetString46()
		{
			return ResourceStrings.Cache[46] ?? ResourceStrings.DecodeString(46, 571, 24);
		}

		public static string GetString47()
		{
			return ResourceStrings.Cache[47] ?? ResourceStrings.DecodeString(47, 595, 18);
		}

		public static string GetString48()
		{
			return ResourceStrings.Cache[48] ?? ResourceStrings.DecodeString(48, 613, 42);
		}

		public static string GetString49()
		{
			return ResourceStrings.Cache[49] ?? ResourceStrings.DecodeString(49, 655, 12);
		}

		public static string GetString50()
		{
			return ResourceStrings.Cache[50] ?? ResourceStrings.DecodeString(50, 667, 37);
		}

		public static string GetString51()
		{
			return ResourceStrings.Cache[51] ?? ResourceStrings.DecodeString(51, 704, 24);
		}

		public static string GetString52()
		{
			return ResourceStrings.Cache[52] ?? ResourceStrings.DecodeString(52, 728, 30);
		}

		public static string GetString53()
		{
			return ResourceStrings.Cache[53] ?? ResourceStrings.DecodeString(53, 758, 8);
		}

		public static string GetString54()
		{
			return ResourceStrings.Cache[54] ?? ResourceStrings.DecodeString(54, 766, 4);
		}

		public static string GetString55()
		{
			// This and GetString56 are one-byte slices at 770 and 771. A single byte decodes to
			// one character only if it is an ASCII-range value. Otherwise the UTF-8 decoder
			// substitutes a replacement character.
			return ResourceStrings.Cache[55] ?? ResourceStrings.DecodeString(55, 770, 1);
		}

		public static string GetString56()
		{
			return ResourceStrings.Cache[56] ?? ResourceStrings.DecodeString(56, 771, 1);
		}

		public static string GetString57()
		{
			return ResourceStrings.Cache[57] ?? ResourceStrings.DecodeString(57, 772, 2);
		}

		public static string GetString58()
		{
			return ResourceStrings.Cache[58] ?? ResourceStrings.DecodeString(58, 774, 2);
		}

		public static string GetString59()
		{
			return ResourceStrings.Cache[59] ?? ResourceStrings.DecodeString(59, 776, 7);
		}

		public static string GetString60()
		{
			return ResourceStrings.Cache[60] ?? ResourceStrings.DecodeString(60, 783, 2);
		}

		public static string GetString61()
		{
			return ResourceStrings.Cache[61] ?? ResourceStrings.DecodeString(61, 785, 2);
		}

		public static string GetString62()
		{
			return ResourceStrings.Cache[62] ?? ResourceStrings.DecodeString(62, 787, 6);
		}

		public static string GetString63()
		{
			return ResourceStrings.Cache[63] ?? ResourceStrings.DecodeString(63, 793, 6);
		}

		public static string GetString64()
		{
			return ResourceStrings.Cache[64] ?? ResourceStrings.DecodeString(64, 799, 2);
		}

		public static string GetString65()
		{
			return ResourceStrings.Cache[65] ?? ResourceStrings.DecodeString(65, 801, 18);
		}

		public static string GetString66()
		{
			return ResourceStrings.Cache[66] ?? ResourceStrings.DecodeString(66, 819, 8);
		}

		public static string GetString67()
		{
			return ResourceStrings.Cache[67] ?? ResourceStrings.DecodeString(67, 827, 43);
		}

		public static string GetString68()
		{
			return ResourceStrings.Cache[68] ?? ResourceStrings.DecodeString(68, 870, 18);
		}

		public static string GetString69()
		{
			return ResourceStrings.Cache[69] ?? ResourceStrings.DecodeString(69, 888, 38);
		}

		public static string GetString70()
		{
			return ResourceStrings.Cache[70] ?? ResourceStrings.DecodeString(70, 926, 6);
		}

		public static string GetString71()
		{
			return ResourceStrings.Cache[71] ?? ResourceStrings.DecodeString(71, 932, 7);
		}

		public static string GetString72()
		{
			return ResourceStrings.Cache[72] ?? ResourceStrings.DecodeString(72, 939, 6);
		}

		public static string GetString73()
		{
			return ResourceStrings.Cache[73] ?? ResourceStrings.DecodeString(73, 945, 9);
		}

		public static string GetString74()
		{
			return ResourceStrings.Cache[74] ?? ResourceStrings.DecodeString(74, 954, 30);
		}

		public static string GetString75()
		{
			return ResourceStrings.Cache[75] ?? ResourceStrings.DecodeString(75, 984, 6);
		}

		public static string GetString76()
		{
			return ResourceStrings.Cache[76] ?? ResourceStrings.DecodeString(76, 990, 6);
		}

		public static string GetString77()
		{
			return ResourceStrings.Cache[77] ?? ResourceStrings.DecodeString(77, 996, 9);
		}

		public static string GetString78()
		{
			return ResourceStrings.Cache[78] ?? ResourceStrings.DecodeString(78, 1005, 10);
		}

		public static string GetString79()
		{
			return ResourceStrings.Cache[79] ?? ResourceStrings.DecodeString(79, 1015, 12);
		}

		public static string GetString80()
		{
			return ResourceStrings.Cache[80] ?? ResourceStrings.DecodeString(80, 1027, 9);
		}

		public static string GetString81()
		{
			return ResourceStrings.Cache[81] ?? ResourceStrings.DecodeString(81, 1036, 24);
		}

		public static string GetString82()
		{
			return ResourceStrings.Cache[82] ?? ResourceStrings.DecodeString(82, 1060, 10);
		}

		public static string GetString83()
		{
			return ResourceStrings.Cache[83] ?? ResourceStrings.DecodeString(83, 1070, 12);
		}

		public static string GetString84()
		{
			// Starts a run of thirteen 4-byte slices, from GetString84 through GetString96's
			// predecessor. Their offsets step 1082, 1086, … 1126, and the run ends at 1130 where
			// GetString96 starts.
			return ResourceStrings.Cache[84] ?? ResourceStrings.DecodeString(84, 1082, 4);
		}

		public static string GetString85()
		{
			return ResourceStrings.Cache[85] ?? ResourceStrings.DecodeString(85, 1086, 4);
		}

		public static string GetString86()
		{
			return ResourceStrings.Cache[86] ?? ResourceStrings.DecodeString(86, 1090, 4);
		}

		public static string GetString87()
		{
			return ResourceStrings.Cache[87] ?? ResourceStrings.DecodeString(87, 1094, 4);
		}

		public static string GetString88()
		{
			return ResourceStrings.Cache[88] ?? ResourceStrings.DecodeString(88, 1098, 4);
		}

		public static string GetString89()
		{
			return ResourceStrings.Cache[89] ?? ResourceStrings.DecodeString(89, 1102, 4);
		}

		public static string GetString90()
		{
			return ResourceStrings.Cache[90] ?? ResourceStrings.DecodeString(90, 1106, 4);
		}

		public static string GetString91()
		{
			return ResourceStrings.Cache[91] ?? ResourceStrings.DecodeString(91, 1110, 4);
		}

		public static string GetString92()
		{
			return ResourceStrings.Cache[92] ?? ResourceStrings.DecodeString(92, 1114, 4);
		}

		public static string GetString93()
		{
			return ResourceStrings.Cache[93] ?? ResourceStrings.DecodeString(93, 1118, 4);
		}

		public static string GetString94()
		{
			return ResourceStrings.Cache[94] ?? ResourceStrings.DecodeString(94, 1122, 4);
		}

		public static string GetString95()
		{
			return ResourceStrings.Cache[95] ?? ResourceStrings.DecodeString(95, 1126, 4);
		}

		public static string GetString96()
		{
			// Resumes variable lengths after the 4-byte run, at offset 1126 + 4 = 1130.
			return ResourceStrings.Cache[96] ?? ResourceStrings.DecodeString(96, 1130, 9);
		}

		public static string GetString97()
		{
			return ResourceStrings.Cache[97] ?? ResourceStrings.DecodeString(97, 1139, 16);
		}

		public static string GetString98()
		{
			return ResourceStrings.Cache[98] ?? ResourceStrings.DecodeString(98, 1155, 6);
		}

		public static string GetString99()
		{
			return ResourceStrings.Cache[99] ?? ResourceStrings.DecodeString(99, 1161, 9);
		}

		public static string GetString100()
		{
			return ResourceStrings.Cache[100] ?? ResourceStrings.DecodeString(100, 1170, 7);
		}

		public static string GetString101()
		{
			return ResourceStrings.Cache[101] ?? ResourceStrings.DecodeString(101, 1177, 9);
		}

		public static string GetString102()
		{
			return ResourceStrings.Cache[102] ?? ResourceStrings.DecodeString(102, 1186, 7);
		}

		public static string GetString103()
		{
			return ResourceStrings.Cache[103] ?? ResourceStrings.DecodeString(103, 1193, 9);
		}

		public static string GetString104()
		{
			return ResourceStrings.Cache[104] ?? ResourceStrings.DecodeString(104, 1202, 7);
		}

		public static string GetString105()
		{
			return ResourceStrings.Cache[105] ?? ResourceStrings.DecodeString(105, 1209, 9);
		}

		public static string GetString106()
		{
			return ResourceStrings.Cache[106] ?? ResourceStrings.DecodeString(106, 1218, 6);
		}

		public static string GetString107()
		{
			return ResourceStrings.Cache[107] ?? ResourceStrings.DecodeString(107, 1224, 14);
		}

		public static string GetString108()
		{
			return ResourceStrings.Cache[108] ?? ResourceStrings.DecodeString(108, 1238, 10);
		}

		public static string GetString109()
		{
			return ResourceStrings.Cache[109] ?? ResourceStrings.DecodeString(109, 1248, 5);
		}

		public static string GetString110()
		{
			// Is the last slice and ends exactly at the array length, 1253 + 15 = 1268. An index
			// of 111 or more would be outside the cache array.
			return ResourceStrings.Cache[110] ?? ResourceStrings.DecodeString(110, 1253, 15);
		}

		/// <summary>
		/// Runs once, before the first access to any static member of the class. That guarantees
		/// the unmasking loop finishes before any getter reads EncodedData. Running the loop a
		/// second time would undo it, because XOR with the same key twice restores the original
		/// bytes.
		/// </summary>
		static ResourceStrings()
		{
			// Its size of 111 matches the highest getter index, 110, plus one. Every slot starts
			// as null, so each string is decoded lazily on its first request.
			ResourceStrings.Cache = new string[111];
			// Holds the masked bytes, which only become valid UTF-8 after the loop below has run.
			// The initializer's length must match the declared size of 1268, or the code will not
			// compile.
			ResourceStrings.EncodedData = new byte[1268]
			{
				249, 228, 238, 253, 249, 238, 254, 232, 254, 226,
				213, 213, 201, 195, 193, 214, 209, 231, 249, 204,
				202, 208, 255, 252, 246, 225, 241, 242, 247, 243,
				153, 233, 241, 187, 245, 220, 222, 198, 222, 200,
				206, 198, 193, 210, 195, 203, 229, 235, 253, 218,
				250, 251, 236, 250, 234, 220, 241, 242, 244, 221,
				249, 244, 245, 225, 131, 132, 134, 181, 175, 159,
				156, 129, 139, 128, 129, 149, 143, 136, 138, 150,
				182, 180, 185, 189, 187, 173, 175, 146, 158, 189,
				149, 133, 183, 135, 157, 169, 154, 185, 167, 175,
				167, 163, 169, 190, 158, 135, 169, 160, 170, 168,
				163, 182, 134, 154, 168, 169, 178, 176, 189, 185,
				142, 128, 164, 176, 164, 163, 161, 165, 118, 123,
				90, 70, 72, 70, 64, 72, 81, 127, 97, 69,
				66, 99, 65, 73, 105, 84, 84, 84, 81, 80,
				82, 29, 115, 70, 68, 94, 117, 118, 112, 21,
				68, 110, 124, 41, 79, 95, 69, 81, 113, 108,
				108, 111, 99, 115, 101, 117, 115, 99, 46, 45,
				48, 123, 112, 113, 86, 86, 92, 85, 83, 68,
				87, 71, 35, 59, 60, 32, 33, 33, 32, 34,
				35, 39, 35, 53, 52, 43, 55, 40, 59, 53,
				57, 62, 59, 59, 61, 57, 54, 32, 4, 16,
				4, 3, 1, 5, 49, 123, 53, 26, 58, 46,
				62, 57, 55, 51, 14, 52, 43, 20, 48, 36,
				40, 47, 45, 41, 29, 101, 0, 13, 32, 60,
				55, 35, 55, 58, 116, 19, 195, 199, 205, 218,
				242, 67, 42, 57, 144, 147, 145, 147, 245, 200,
				200, 224, 214, 222, 219, 205, 204, 214, 223, 243,
				215, 199, 241, 193, 223, 228, 219, 217, 213, 201,
				193, 196, 160, 217, 192, 213, 233, 236, 242, 228,
				232, 242, 193, 206, 201, 212, 222, 205, 201, 222,
				206, 216, 206, 222, 249, 242, 228, 248, 231, 250,
				140, 159, 180, 190, 135, 129, 136, 130, 149, 144,
				188, 162, 147, 149, 150, 128, 148, 143, 174, 156,
				140, 140, 149, 146, 156, 175, 165, 159, 159, 153,
				135, 129, 171, 167, 164, 178, 248, 139, 143, 140,
				244, 250, 247, 132, 235, 246, 241, 129, 158, 246,
				236, 236, 157, 236, 241, 159, 227, 224, 232, 252,
				227, 226, 146, 237, 28, 26, 30, 107, 22, 22,
				109, 110, 95, 74, 78, 82, 82, 70, 72, 73,
				126, 90, 76, 92, 210, 187, 152, 209, 139, 171,
				220, 172, 138, 23, 14, 21, 115, 114, 113, 112,
				32, 66, 65, 35, 102, 103, 32, 101, 98, 99,
				96, 233, 158, 191, 244, 160, 134, 243, 129, 161,
				50, 41, 48, 253, 182, 130, 255, 166, 222, 135,
				255, 239, 130, 242, 224, 129, 228, 247, 82, 81,
				87, 85, 56, 137, 252, 239, 147, 251, 202, 147,
				235, 208, 64, 67, 65, 67, 88, 18, 12, 16,
				9, 113, 20, 25, 60, 32, 43, 63, 35, 46,
				96, 7, 47, 43, 33, 54, 6, 183, 222, 205,
				108, 111, 109, 111, 14, 191, 214, 197, 189, 213,
				224, 185, 61, 6, 154, 153, 159, 157, 130, 200,
				218, 198, 76, 39, 50, 76, 38, 17, 86, 44,
				21, 153, 132, 159, 80, 59, 38, 88, 50, 5,
				90, 32, 25, 149, 176, 171, 100, 13, 42, 99,
				53, 21, 105, 1, 32, 109, 24, 23, 164, 104,
				3, 14, 116, 4, 38, 116, 42, 21, 120, 35,
				16, 125, 16, 3, 127, 23, 94, 7, 127, 68,
				206, 213, 204, 1, 102, 71, 12, 88, 126, 11,
				113, 109, 17, 107, 80, 165, 18, 121, 104, 17,
				112, 67, 28, 71, 106, 197, 196, 196, 248, 229,
				173, 177, 171, 140, 246, 145, 146, 177, 175, 166,
				180, 166, 169, 229, 156, 178, 180, 188, 173, 131,
				48, 91, 70, 225, 224, 224, 228, 139, 56, 83,
				190, 199, 170, 153, 194, 153, 176, 31, 18, 18,
				18, 15, 67, 95, 65, 201, 188, 175, 212, 187,
				142, 211, 138, 161, 18, 9, 16, 221, 176, 163,
				216, 183, 186, 231, 190, 149, 46, 53, 44, 225,
				134, 167, 236, 184, 158, 236, 134, 165, 246, 133,
				136, 57, 243, 134, 137, 241, 143, 171, 251, 167,
				158, 253, 164, 149, 134, 237, 252, 133, 236, 223,
				128, 219, 254, 67, 90, 65, 138, 227, 192, 137,
				195, 227, 148, 236, 246, 148, 236, 213, 11, 10,
				9, 8, 157, 242, 240, 85, 7, 167, 211, 221,
				110, 43, 160, 208, 254, 99, 36, 37, 34, 103,
				44, 45, 96, 54, 53, 99, 45, 44, 15, 18,
				20, 7, 7, 16, 4, 18, 26, 38, 207, 223,
				152, 152, 224, 159, 226, 156, 241, 204, 204, 204,
				201, 200, 202, 246, 138, 232, 137, 234, 199, 204,
				209, 220, 194, 230, 222, 216, 199, 194, 209, 224,
				219, 103, 14, 29, 98, 18, 52, 97, 36, 30,
				160, 108, 31, 18, 104, 24, 34, 186, 185, 202,
				241, 243, 241, 242, 253, 253, 188, 125, 16, 3,
				120, 8, 82, 7, 78, 116, 206, 3, 123, 107,
				14, 126, 108, 192, 199, 199, 6, 125, 100, 23,
				122, 85, 18, 101, 85, 17, 108, 99, 27, 67,
				126, 26, 108, 77, 39, 82, 93, 37, 83, 119,
				32, 75, 86, 47, 93, 121, 42, 97, 89, 229,
				54, 76, 94, 53, 67, 83, 253, 252, 62, 85,
				68, 61, 75, 111, 56, 115, 183, 7, 8, 197,
				148, 191, 199, 190, 190, 200, 179, 144, 205, 134,
				185, 5, 214, 185, 149, 213, 158, 163, 208, 164,
				182, 216, 147, 189, 23, 22, 222, 128, 190, 224,
				174, 181, 98, 110, 110, 104, 110, 50, 48, 237,
				141, 155, 238, 181, 158, 72, 119, 117, 76, 122,
				123, 89, 119, 127, 252, 151, 130, 251, 137, 173,
				134, 205, 245, 69, 78, 131, 214, 253, 137, 240,
				252, 138, 245, 214, 143, 196, 231, 91, 148, 251,
				211, 147, 220, 225, 48, 39, 47, 52, 24, 19,
				152, 215, 207, 160, 235, 197, 164, 250, 248, 166,
				228, 255, 172, 243, 242, 6, 39, 36, 62, 8,
				55, 53, 26, 26, 16, 182, 248, 251, 187, 192,
				198, 186, 193, 225, 70, 11, 52, 206, 220, 192,
				217, 221, 224, 204, 216, 146, 231, 210, 208, 202,
				249, 250, 252, 153, 82, 57, 40, 157, 89, 32,
				1, 90, 23, 42, 88, 21, 31, 96, 59, 61,
				207, 236, 237, 233, 209, 236, 236, 192, 194, 195,
				104, 1, 62, 119, 56, 12, 114, 63, 29, 113,
				8, 58, 211, 211, 201, 162, 194, 240, 152, 222,
				171, 171, 177, 219, 186, 136, 144, 215, 163, 163,
				185, 212, 178, 128, 136, 200, 187, 187, 161, 205,
				170, 152, 128, 193, 179, 179, 169, 198, 162, 144,
				184, 250, 139, 139, 145, 255, 154, 168, 176, 243,
				167, 179, 169, 178, 180, 135, 181, 163, 236, 53,
				88, 75, 252, 49, 86, 119, 60, 104, 78, 59,
				116, 64, 193, 152, 156, 69, 79, 77, 73, 65,
				19, 207, 166, 181, 202, 186, 156, 201, 156, 166,
				84, 88, 92, 90, 80, 14, 1, 223, 182, 165,
				218, 181, 132, 217, 188, 151, 100, 104, 108, 106,
				96, 62, 48, 239, 134, 149, 237, 133, 176, 233,
				141, 182, 116, 120, 124, 122, 112, 46, 35, 255,
				148, 181, 250, 174, 140, 249, 247, 215, 4, 8,
				12, 10, 0, 95, 143, 251, 228, 141, 248, 203,
				136, 238, 230, 145, 200, 253, 94, 69, 88, 9,
				26, 26, 3, 95, 63, 20, 27, 27, 12, 36,
				58, 36, 127, 163, 202, 217, 174, 222, 248, 173,
				224, 218, 168, 199, 247, 183, 248, 197
			};
			// Walks the whole array once and changes each byte in place, so no second buffer is
			// allocated. It uses the full array length rather than the sum of slice lengths, and
			// the two are equal here.
			for (int index = 0; index < ResourceStrings.EncodedData.Length; index++)
			{
				// The cast keeps only the low 8 bits of the position, so the key repeats every 256
				// bytes. At index 300, for example, the cast gives 300 − 256 = 44, and the byte is
				// XORed with 44.
				ResourceStrings.EncodedData[index] ^= (byte)index;
				// Applies a constant second mask to every byte. XOR is order-independent, so the
				// two steps together equal one XOR with (byte)index ^ 170. For index 300 that is
				// 44 ^ 170 = 134.
				ResourceStrings.EncodedData[index] ^= 170;
			}
		}
	}
}

/*
 * Computes a 32-bit table-driven checksum over characters or bytes, keeping the running value as
 * four separate bytes in a DWORD struct. The constructor fills the 256-row lookup table once.
 * Callers then get a starting accumulator from Init_CRC32, feed data one character at a time
 * through UpdateCrc or a buffer range through either CALCC32 overload, and pass each returned
 * DWORD into the next call. Because DWORD is a struct, each method works on a copy and returns the
 * new value, so the caller owns the running accumulator and one instance can serve several
 * separate calculations. The constructor and every computing method catch exceptions and log them
 * through NLog instead of rethrowing, so a failure shows up only in the log and in the value
 * returned.
 */
using System;

public class Crc32Calculator
{
	/// <summary>
	/// Holds a 32-bit value as four bytes so the update step can move and XOR them one at a time.
	/// In the table and in the accumulator, byte0 is the most significant byte and byte3 the least:
	/// CRC32_1 = 0x77073096 is stored as byte0 0x77, byte1 0x07, byte2 0x30, byte3 0x96. As a
	/// struct it is copied on assignment and whenever it is passed or returned, which is why every
	/// method hands back the updated accumulator instead of changing the caller's variable.
	/// </summary>
	public struct DWORD
	{
		/// <summary>
		/// Top byte. After each update step it holds only the table entry's byte0, because the
		/// one-byte shift moves nothing into it from above.
		/// </summary>
		public byte byte0;
		public byte byte1;
		public byte byte2;
		/// <summary>
		/// Lowest byte. Each step XORs it with the incoming data byte to choose the table row, then
		/// replaces it with the old byte2 XOR the row's byte3.
		/// </summary>
		public byte byte3;
	}
	/// <summary>
	/// The CRC32_n constants give table words as whole 32-bit values with n as the row number.
	/// Init_CRC32TAB writes words of this form one byte at a time: CRC32_128 = 0xEDB88320
	/// corresponds to row 128 with byte0 0xED, byte1 0xB8, byte2 0x83 and byte3 0x20. A change to
	/// one form of a row is not carried over to the other.
	/// </summary>
	private const UInt32 CRC32_0 = 0;
	private const UInt32 CRC32_1 = 0x77073096;
	private const UInt32 CRC32_2 = 0xEE0E612C;
	private const UInt32 CRC32_3 = 0x990951BA;
	private const UInt32 CRC32_4 = 0x076DC419;
	private const UInt32 CRC32_5 = 0x706AF48F;
	private const UInt32 CRC32_6 = 0xE963A535;
	private const UInt32 CRC32_7 = 0x9E6495A3;
	private const UInt32 CRC32_8 = 0x0EDB8832;
	private const UInt32 CRC32_9 = 0x79DCB8A4;
	private const UInt32 CRC32_10 = 0xE0D5E91E;
	private const UInt32 CRC32_11 = 0x97D2D988;
	private const UInt32 CRC32_12 = 0x09B64C2B;
	private const UInt32 CRC32_13 = 0x7EB17CBD;
	private const UInt32 CRC32_14 = 0xE7B82D07;
	private const UInt32 CRC32_15 = 0x90BF1D91;
	private const UInt32 CRC32_16 = 0x1DB71064;
	private const UInt32 CRC32_17 = 0x6AB020F2;
	private const UInt32 CRC32_18 = 0xF3B97148;
	private const UInt32 CRC32_19 = 0x84BE41DE;
	private const UInt32 CRC32_20 = 0x1ADAD47D;
	private const UInt32 CRC32_21 = 0x6DDDE4EB;
	private const UInt32 CRC32_22 = 0xF4D4B551;
	private const UInt32 CRC32_23 = 0x83D385C7;
	private const UInt32 CRC32_24 = 0x136C9856;
	private const UInt32 CRC32_25 = 0x646BA8C0;
	private const UInt32 CRC32_26 = 0xFD62F97A;
	private const UInt32 CRC32_27 = 0x8A65C9EC;
	private const UInt32 CRC32_28 = 0x14015C4F;
	private const UInt32 CRC32_29 = 0x63066CD9;
	private const UInt32 CRC32_30 = 0xFA0F3D63;
	private const UInt32 CRC32_31 = 0x8D080DF5;
	private const UInt32 CRC32_32 = 0x3B6E20C8;
	private const UInt32 CRC32_33 = 0x4C69105E;
	private const UInt32 CRC32_34 = 0xD56041E4;
	private const UInt32 CRC32_35 = 0xA2677172;
	private const UInt32 CRC32_36 = 0x3C03E4D1;
	private const UInt32 CRC32_37 = 0x4B04D447;
	private const UInt32 CRC32_38 = 0xD20D85FD;
	private const UInt32 CRC32_39 = 0xA50AB56B;
	private const UInt32 CRC32_40 = 0x35B5A8FA;
	private const UInt32 CRC32_41 = 0x42B2986C;
	private const UInt32 CRC32_42 = 0xDBBBC9D6;
	private const UInt32 CRC32_43 = 0xACBCF940;
	private const UInt32 CRC32_44 = 0x32D86CE3;
	private const UInt32 CRC32_45 = 0x45DF5C75;
	private const UInt32 CRC32_46 = 0xDCD60DCF;
	private const UInt32 CRC32_47 = 0xABD13D59;
	private const UInt32 CRC32_48 = 0x26D930AC;
	private const UInt32 CRC32_49 = 0x51DE003A;
	private const UInt32 CRC32_50 = 0xC8D75180;
	private const UInt32 CRC32_51 = 0xBFD06116;
	private const UInt32 CRC32_52 = 0x21B4F4B5;
	private const UInt32 CRC32_53 = 0x56B3C423;
	private const UInt32 CRC32_54 = 0xCFBA9599;
	private const UInt32 CRC32_55 = 0xB8BDA50F;
	private const UInt32 CRC32_56 = 0x2802B89E;
	private const UInt32 CRC32_57 = 0x5F058808;
	private const UInt32 CRC32_58 = 0xC60CD9B2;
	private const UInt32 CRC32_59 = 0xB10BE924;
	private const UInt32 CRC32_60 = 0x2F6F7C87;
	private const UInt32 CRC32_61 = 0x58684C11;
	private const UInt32 CRC32_62 = 0xC1611DAB;
	private const UInt32 CRC32_63 = 0xB6662D3D;
	private const UInt32 CRC32_64 = 0x76DC4190;
	private const UInt32 CRC32_65 = 0x01DB7106;
	private const UInt32 CRC32_66 = 0x98D220BC;
	private const UInt32 CRC32_67 = 0xEFD5102A;
	private const UInt32 CRC32_68 = 0x71B18589;
	private const UInt32 CRC32_69 = 0x06B6B51F;
	private const UInt32 CRC32_70 = 0x9FBFE4A5;
	private const UInt32 CRC32_71 = 0xE8B8D433;
	private const UInt32 CRC32_72 = 0x7807C9A2;
	private const UInt32 CRC32_73 = 0x0F00F934;
	private const UInt32 CRC32_74 = 0x9609A88E;
	private const UInt32 CRC32_75 = 0xE10E9818;
	private const UInt32 CRC32_76 = 0x7F6A0DBB;
	private const UInt32 CRC32_77 = 0x086D3D2D;
	private const UInt32 CRC32_78 = 0x91646C97;
	private const UInt32 CRC32_79 = 0xE6635C01;
	private const UInt32 CRC32_80 = 0x6B6B51F4;
	private const UInt32 CRC32_81 = 0x1C6C6162;
	private const UInt32 CRC32_82 = 0x856530D8;
	private const UInt32 CRC32_83 = 0xF262004E;
	private const UInt32 CRC32_84 = 0x6C0695ED;
	private const UInt32 CRC32_85 = 0x1B01A57B;
	private const UInt32 CRC32_86 = 0x8208F4C1;
	private const UInt32 CRC32_87 = 0xF50FC457;
	private const UInt32 CRC32_88 = 0x65B0D9C6;
	private const UInt32 CRC32_89 = 0x12B7E950;
	private const UInt32 CRC32_90 = 0x8BBEB8EA;
	private const UInt32 CRC32_91 = 0xFCB9887C;
	private const UInt32 CRC32_92 = 0x62DD1DDF;
	private const UInt32 CRC32_93 = 0x15DA2D49;
	private const UInt32 CRC32_94 = 0x8CD37CF3;
	private const UInt32 CRC32_95 = 0xFBD44C65;
	private const UInt32 CRC32_96 = 0x4DB26158;
	private const UInt32 CRC32_97 = 0x3AB551CE;
	private const UInt32 CRC32_98 = 0xA3BC0074;
	private const UInt32 CRC32_99 = 0xD4BB30E2;
	private const UInt32 CRC32_100 = 0x4ADFA541;
	private const UInt32 CRC32_101 = 0x3DD895D7;
	private const UInt32 CRC32_102 = 0xA4D1C46D;
	private const UInt32 CRC32_103 = 0xD3D6F4FB;
	private const UInt32 CRC32_104 = 0x4369E96A;
	private const UInt32 CRC32_105 = 0x346ED9FC;
	private const UInt32 CRC32_106 = 0xAD678846;
	private const UInt32 CRC32_107 = 0xDA60B8D0;
	private const UInt32 CRC32_108 = 0x44042D73;
	private const UInt32 CRC32_109 = 0x33031DE5;
	private const UInt32 CRC32_110 = 0xAA0A4C5F;
	private const UInt32 CRC32_111 = 0xDD0D7CC9;
	private const UInt32 CRC32_112 = 0x5005713C;
	private const UInt32 CRC32_113 = 0x270241AA;
	private const UInt32 CRC32_114 = 0xBE0B1010;
	private const UInt32 CRC32_115 = 0xC90C2086;
	private const UInt32 CRC32_116 = 0x5768B525;
	private const UInt32 CRC32_117 = 0x206F85B3;
	private const UInt32 CRC32_118 = 0xB966D409;
	private const UInt32 CRC32_119 = 0xCE61E49F;
	private const UInt32 CRC32_120 = 0x5EDEF90E;
	private const UInt32 CRC32_121 = 0x29D9C998;
	private const UInt32 CRC32_122 = 0xB0D09822;
	private const UInt32 CRC32_123 = 0xC7D7A8B4;
	private const UInt32 CRC32_124 = 0x59B33D17;
	private const UInt32 CRC32_125 = 0x2EB40D81;
	private const UInt32 CRC32_126 = 0xB7BD5C3B;
	private const UInt32 CRC32_127 = 0xC0BA6CAD;
	private const UInt32 CRC32_128 = 0xEDB88320;
	private const UInt32 CRC32_129 = 0x9ABFB3B6;
	private const UInt32 CRC32_130 = 0x03B6E20C;
	private const UInt32 CRC32_131 = 0x74B1D29A;
	private const UInt32 CRC32_132 = 0xEAD54739;
	private const UInt32 CRC32_133 = 0x9DD277AF;
	private const UInt32 CRC32_134 = 0x04DB2615;
	private const UInt32 CRC32_135 = 0x73DC1683;
	private const UInt32 CRC32_136 = 0xE3630B12;
	private const UInt32 CRC32_137 = 0x94643B84;
	private const UInt32 CRC32_138 = 0x0D6D6A3E;
	private const UInt32 CRC32_139 = 0x7A6A5AA8;
	private const UInt32 CRC32_140 = 0xE40ECF0B;
	private const UInt32 CRC32_141 = 0x9309FF9D;
	private const UInt32 CRC32_142 = 0x0A00AE27;
	private const UInt32 CRC32_143 = 0x7D079EB1;
	private const UInt32 CRC32_144 = 0xF00F9344;
	private const UInt32 CRC32_145 = 0x8708A3D2;
	private const UInt32 CRC32_146 = 0x1E01F268;
	private const UInt32 CRC32_147 = 0x6906C2FE;
	private const UInt32 CRC32_148 = 0xF762575D;
	private const UInt32 CRC32_149 = 0x806567CB;
	private const UInt32 CRC32_150 = 0x196C3671;
	private const UInt32 CRC32_151 = 0x6E6B06E7;
	private const UInt32 CRC32_152 = 0xFED41B76;
	private const UInt32 CRC32_153 = 0x89D32BE0;
	private const UInt32 CRC32_154 = 0x10DA7A5A;
	private const UInt32 CRC32_155 = 0x67DD4ACC;
	private const UInt32 CRC32_156 = 0xF9B9DF6F;
	private const UInt32 CRC32_157 = 0x8EBEEFF9;
	private const UInt32 CRC32_158 = 0x17B7BE43;
	private const UInt32 CRC32_159 = 0x60B08ED5;
	private const UInt32 CRC32_160 = 0xD6D6A3E8;
	private const UInt32 CRC32_161 = 0xA1D1937E;
	private const UInt32 CRC32_162 = 0x38D8C2C4;
	private const UInt32 CRC32_163 = 0x4FDFF252;
	private const UInt32 CRC32_164 = 0xD1BB67F1;
	private const UInt32 CRC32_165 = 0xA6BC5767;
	private const UInt32 CRC32_166 = 0x3FB506DD;
	private const UInt32 CRC32_167 = 0x48B2364B;
	private const UInt32 CRC32_168 = 0xD80D2BDA;
	private const UInt32 CRC32_169 = 0xAF0A1B4C;
	private const UInt32 CRC32_170 = 0x36034AF6;
	private const UInt32 CRC32_171 = 0x41047A60;
	private const UInt32 CRC32_172 = 0xDF60EFC3;
	private const UInt32 CRC32_173 = 0xA867DF55;
	private const UInt32 CRC32_174 = 0x316E8EEF;
	private const UInt32 CRC32_175 = 0x4669BE79;
	private const UInt32 CRC32_176 = 0xCB61B38C;
	private const UInt32 CRC32_177 = 0xBC66831A;
	private const UInt32 CRC32_178 = 0x256FD2A0;
	private const UInt32 CRC32_179 = 0x5268E236;
	private const UInt32 CRC32_180 = 0xCC0C7795;
	private const UInt32 CRC32_181 = 0xBB0B4703;
	private const UInt32 CRC32_182 = 0x220216B9;
	private const UInt32 CRC32_183 = 0x5505262F;
	private const UInt32 CRC32_184 = 0xC5BA3BBE;
	private const UInt32 CRC32_185 = 0xB2BD0B28;
	private const UInt32 CRC32_186 = 0x2BB45A92;
	private const UInt32 CRC32_187 = 0x5CB36A04;
	private const UInt32 CRC32_188 = 0xC2D7FFA7;
	private const UInt32 CRC32_189 = 0xB5D0CF31;
	private const UInt32 CRC32_190 = 0x2CD99E8B;
	private const UInt32 CRC32_191 = 0x5BDEAE1D;
	private const UInt32 CRC32_192 = 0x9B64C2B0;
	private const UInt32 CRC32_193 = 0xEC63F226;
	private const UInt32 CRC32_194 = 0x756AA39C;
	private const UInt32 CRC32_195 = 0x026D930A;
	private const UInt32 CRC32_196 = 0x9C0906A9;
	private const UInt32 CRC32_197 = 0xEB0E363F;
	private const UInt32 CRC32_198 = 0x72076785;
	private const UInt32 CRC32_199 = 0x05005713;
	private const UInt32 CRC32_200 = 0x95BF4A82;
	private const UInt32 CRC32_201 = 0xE2B87A14;
	private const UInt32 CRC32_202 = 0x7BB12BAE;
	private const UInt32 CRC32_203 = 0x0CB61B38;
	private const UInt32 CRC32_204 = 0x92D28E9B;
	private const UInt32 CRC32_205 = 0xE5D5BE0D;
	private const UInt32 CRC32_206 = 0x7CDCEFB7;
	private const UInt32 CRC32_207 = 0x0BDBDF21;
	private const UInt32 CRC32_208 = 0x86D3D2D4;
	private const UInt32 CRC32_209 = 0xF1D4E242;
	private const UInt32 CRC32_210 = 0x68DDB3F8;
	private const UInt32 CRC32_211 = 0x1FDA836E;
	private const UInt32 CRC32_212 = 0x81BE16CD;
	private const UInt32 CRC32_213 = 0xF6B9265B;
	private const UInt32 CRC32_214 = 0x6FB077E1;
	private const UInt32 CRC32_215 = 0x18B74777;
	private const UInt32 CRC32_216 = 0x88085AE6;
	private const UInt32 CRC32_217 = 0xFF0F6A70;
	private const UInt32 CRC32_218 = 0x66063BCA;
	private const UInt32 CRC32_219 = 0x11010B5C;
	private const UInt32 CRC32_220 = 0x8F659EFF;
	private const UInt32 CRC32_221 = 0xF862AE69;
	private const UInt32 CRC32_222 = 0x616BFFD3;
	private const UInt32 CRC32_223 = 0x166CCF45;
	private const UInt32 CRC32_224 = 0xA00AE278;
	private const UInt32 CRC32_225 = 0xD70DD2EE;
	private const UInt32 CRC32_226 = 0x4E048354;
	private const UInt32 CRC32_227 = 0x3903B3C2;
	private const UInt32 CRC32_228 = 0xA7672661;
	private const UInt32 CRC32_229 = 0xD06016F7;
	private const UInt32 CRC32_230 = 0x4969474D;
	private const UInt32 CRC32_231 = 0x3E6E77DB;
	private const UInt32 CRC32_232 = 0xAED16A4A;
	private const UInt32 CRC32_233 = 0xD9D65ADC;
	private const UInt32 CRC32_234 = 0x40DF0B66;
	private const UInt32 CRC32_235 = 0x37D83BF0;
	private const UInt32 CRC32_236 = 0xA9BCAE53;
	private const UInt32 CRC32_237 = 0xDEBB9EC5;
	private const UInt32 CRC32_238 = 0x47B2CF7F;
	private const UInt32 CRC32_239 = 0x30B5FFE9;
	private const UInt32 CRC32_240 = 0xBDBDF21C;
	private const UInt32 CRC32_241 = 0xCABAC28A;
	private const UInt32 CRC32_242 = 0x53B39330;
	private const UInt32 CRC32_243 = 0x24B4A3A6;
	private const UInt32 CRC32_244 = 0xBAD03605;
	private const UInt32 CRC32_245 = 0xCDD70693;
	private const UInt32 CRC32_246 = 0x54DE5729;
	private const UInt32 CRC32_247 = 0x23D967BF;
	private const UInt32 CRC32_248 = 0xB3667A2E;
	private const UInt32 CRC32_249 = 0xC4614AB8;
	private const UInt32 CRC32_250 = 0x5D681B02;
	private const UInt32 CRC32_251 = 0x2A6F2B94;
	private const UInt32 CRC32_252 = 0xB40BBE37;
	private const UInt32 CRC32_253 = 0xC30C8EA1;
	private const UInt32 CRC32_254 = 0x5A05DF1B;
	private const UInt32 CRC32_255 = 0x2D02EF8D;
	/// <summary>
	/// Public slot where a caller can keep a running value between calls. The methods of this class
	/// neither read nor write it; they take the accumulator as a parameter and return the new one.
	/// </summary>
	public DWORD Accumulator;
	/// <summary>
	/// Public DWORD that none of this class's methods read or write, so it keeps whatever value the
	/// caller stores in it.
	/// </summary>
	public DWORD Received_CRC32;
	/// <summary>
	/// Has 256 rows, so any XOR of two bytes (0 to 255) is a valid index. It is allocated here with
	/// every byte zero, and the constructor fills it through Init_CRC32TAB. Because it is public
	/// and not readonly, a caller can replace the array or edit rows, which changes every later
	/// result from this instance. A char above 0xFF passed to the char overload of CALCC32 produces
	/// an index past 255.
	/// </summary>
	public DWORD[] CRC32TAB=new DWORD[256];
	/// <summary>
	/// Per-instance logger. Each call to a computing method writes a START and an END debug entry,
	/// so UpdateCrc logs twice for every character it processes.
	/// </summary>
	private NLog.Logger _log = NLog.LogManager.GetCurrentClassLogger();
	//********************************************************	
	//*				    R O U T I N E S						
	//********************************************************
	public Crc32Calculator()
	{
		// Init_CRC32TAB has its own handler, so this catch sees only failures outside it, such as
		// the START or END logging calls. Those failures are logged and not rethrown.
		try
		{
			_log.Debug("START: Crc32Calculator");	
			// The table has to be filled before any UpdateCrc or CALCC32 call. Otherwise every
			// lookup returns zero bytes and each step becomes a plain shift. Doing it in the
			// constructor makes each instance ready as soon as it exists.
			Init_CRC32TAB();
		}
		catch (Exception ex)
		{
			// The exception is logged with its message and not rethrown, so the caller still
			// receives an instance.
			_log.ErrorException(ex.Message, ex);
		}
		finally
		{	
			// Runs whether or not table setup raised an exception, so START and END entries always
			// come in pairs in the debug log.
			_log.Debug("END: Crc32Calculator");	
		}
	}
	~Crc32Calculator()
	{	
	}

	public void Dispose()
	{
	}

	/// <summary>
	/// Writes all 256 rows with explicit byte assignments. Row n is the row chosen when the
	/// accumulator's byte3 XOR the input byte equals n. Each row is written high byte first, so the
	/// byte3 column is the one XORed into the new lowest accumulator byte, and the byte0 column
	/// becomes the whole new top byte.
	/// </summary>
	private void Init_CRC32TAB()
	{
		try
		{		
			_log.Debug("START: Init_CRC32TAB");	
			// Row 0 is all zero. When the low byte equals the input byte, the step is a pure
			// one-byte shift: accumulator FF FF FF 41 (byte0 to byte3) with input 0x41 uses index
			// 0 and becomes 00 FF FF FF.
			CRC32TAB[0].byte0 = 0x00; CRC32TAB[0].byte1 = 0x00; CRC32TAB[0].byte2 = 0x00; CRC32TAB[0].byte3 = 0x00;
			// Like every row in this method, row 1 lists byte0 to byte3 from most to least
			// significant, giving the word 0x77073096. Its byte3, 0x96, is what gets XORed into
			// the shifted low byte when the index is 1.
			CRC32TAB[1].byte0 = 0x77; CRC32TAB[1].byte1 = 0x07; CRC32TAB[1].byte2 = 0x30; CRC32TAB[1].byte3 = 0x96;
			CRC32TAB[2].byte0 = 0xEE; CRC32TAB[2].byte1 = 0x0E; CRC32TAB[2].byte2 = 0x61; CRC32TAB[2].byte3 = 0x2C;
			CRC32TAB[3].byte0 = 0x99; CRC32TAB[3].byte1 = 0x09; CRC32TAB[3].byte2 = 0x51; CRC32TAB[3].byte3 = 0xBA;
			CRC32TAB[4].byte0 = 0x07; CRC32TAB[4].byte1 = 0x6D; CRC32TAB[4].byte2 = 0xC4; CRC32TAB[4].byte3 = 0x19;
			CRC32TAB[5].byte0 = 0x70; CRC32TAB[5].byte1 = 0x6A; CRC32TAB[5].byte2 = 0xF4; CRC32TAB[5].byte3 = 0x8F;
			CRC32TAB[6].byte0 = 0xE9; CRC32TAB[6].byte1 = 0x63; CRC32TAB[6].byte2 = 0xA5; CRC32TAB[6].byte3 = 0x35;
			CRC32TAB[7].byte0 = 0x9E; CRC32TAB[7].byte1 = 0x64; CRC32TAB[7].byte2 = 0x95; CRC32TAB[7].byte3 = 0xA3;
			CRC32TAB[8].byte0 = 0x0E; CRC32TAB[8].byte1 = 0xDB; CRC32TAB[8].byte2 = 0x88; CRC32TAB[8].byte3 = 0x32;
			CRC32TAB[9].byte0 = 0x79; CRC32TAB[9].byte1 = 0xDC; CRC32TAB[9].byte2 = 0xB8; CRC32TAB[9].byte3 = 0xA4;
			CRC32TAB[10].byte0 = 0xE0; CRC32TAB[10].byte1 = 0xD5; CRC32TAB[10].byte2 = 0xE9; CRC32TAB[10].byte3 = 0x1E;
			CRC32TAB[11].byte0 = 0x97; CRC32TAB[11].byte1 = 0xD2; CRC32TAB[11].byte2 = 0xD9; CRC32TAB[11].byte3 = 0x88;
			CRC32TAB[12].byte0 = 0x09; CRC32TAB[12].byte1 = 0xB6; CRC32TAB[12].byte2 = 0x4C; CRC32TAB[12].byte3 = 0x2B;
			CRC32TAB[13].byte0 = 0x7E; CRC32TAB[13].byte1 = 0xB1; CRC32TAB[13].byte2 = 0x7C; CRC32TAB[13].byte3 = 0xBD;
			CRC32TAB[14].byte0 = 0xE7; CRC32TAB[14].byte1 = 0xB8; CRC32TAB[14].byte2 = 0x2D; CRC32TAB[14].byte3 = 0x07;
			CRC32TAB[15].byte0 = 0x90; CRC32TAB[15].byte1 = 0xBF; CRC32TAB[15].byte2 = 0x1D; CRC32TAB[15].byte3 = 0x91;
			CRC32TAB[16].byte0 = 0x1D; CRC32TAB[16].byte1 = 0xB7; CRC32TAB[16].byte2 = 0x10; CRC32TAB[16].byte3 = 0x64;
			CRC32TAB[17].byte0 = 0x6A; CRC32TAB[17].byte1 = 0xB0; CRC32TAB[17].byte2 = 0x20; CRC32TAB[17].byte3 = 0xF2;
			CRC32TAB[18].byte0 = 0xF3; CRC32TAB[18].byte1 = 0xB9; CRC32TAB[18].byte2 = 0x71; CRC32TAB[18].byte3 = 0x48;
			CRC32TAB[19].byte0 = 0x84; CRC32TAB[19].byte1 = 0xBE; CRC32TAB[19].byte2 = 0x41; CRC32TAB[19].byte3 = 0xDE;
			CRC32TAB[20].byte0 = 0x1A; CRC32TAB[20].byte1 = 0xDA; CRC32TAB[20].byte2 = 0xD4; CRC32TAB[20].byte3 = 0x7D;
			CRC32TAB[21].byte0 = 0x6D; CRC32TAB[21].byte1 = 0xDD; CRC32TAB[21].byte2 = 0xE4; CRC32TAB[21].byte3 = 0xEB;
			CRC32TAB[22].byte0 = 0xF4; CRC32TAB[22].byte1 = 0xD4; CRC32TAB[22].byte2 = 0xB5; CRC32TAB[22].byte3 = 0x51;
			CRC32TAB[23].byte0 = 0x83; CRC32TAB[23].byte1 = 0xD3; CRC32TAB[23].byte2 = 0x85; CRC32TAB[23].byte3 = 0xC7;
			CRC32TAB[24].byte0 = 0x13; CRC32TAB[24].byte1 = 0x6C; CRC32TAB[24].byte2 = 0x98; CRC32TAB[24].byte3 = 0x56;
			CRC32TAB[25].byte0 = 0x64; CRC32TAB[25].byte1 = 0x6B; CRC32TAB[25].byte2 = 0xA8; CRC32TAB[25].byte3 = 0xC0;
			CRC32TAB[26].byte0 = 0xFD; CRC32TAB[26].byte1 = 0x62; CRC32TAB[26].byte2 = 0xF9; CRC32TAB[26].byte3 = 0x7A;
			CRC32TAB[27].byte0 = 0x8A; CRC32TAB[27].byte1 = 0x65; CRC32TAB[27].byte2 = 0xC9; CRC32TAB[27].byte3 = 0xEC;
			CRC32TAB[28].byte0 = 0x14; CRC32TAB[28].byte1 = 0x01; CRC32TAB[28].byte2 = 0x5C; CRC32TAB[28].byte3 = 0x4F;
			CRC32TAB[29].byte0 = 0x63; CRC32TAB[29].byte1 = 0x06; CRC32TAB[29].byte2 = 0x6C; CRC32TAB[29].byte3 = 0xD9;
			CRC32TAB[30].byte0 = 0xFA; CRC32TAB[30].byte1 = 0x0F; CRC32TAB[30].byte2 = 0x3D; CRC32TAB[30].byte3 = 0x63;
			CRC32TAB[31].byte0 = 0x8D; CRC32TAB[31].byte1 = 0x08; CRC32TAB[31].byte2 = 0x0D; CRC32TAB[31].byte3 = 0xF5;
			CRC32TAB[32].byte0 = 0x3B; CRC32TAB[32].byte1 = 0x6E; CRC32TAB[32].byte2 = 0x20; CRC32TAB[32].byte3 = 0xC8;
			CRC32TAB[33].byte0 = 0x4C; CRC32TAB[33].byte1 = 0x69; CRC32TAB[33].byte2 = 0x10; CRC32TAB[33].byte3 = 0x5E;
			CRC32TAB[34].byte0 = 0xD5; CRC32TAB[34].byte1 = 0x60; CRC32TAB[34].byte2 = 0x41; CRC32TAB[34].byte3 = 0xE4;
			CRC32TAB[35].byte0 = 0xA2; CRC32TAB[35].byte1 = 0x67; CRC32TAB[35].byte2 = 0x71; CRC32TAB[35].byte3 = 0x72;
			CRC32TAB[36].byte0 = 0x3C; CRC32TAB[36].byte1 = 0x03; CRC32TAB[36].byte2 = 0xE4; CRC32TAB[36].byte3 = 0xD1;
			CRC32TAB[37].byte0 = 0x4B; CRC32TAB[37].byte1 = 0x04; CRC32TAB[37].byte2 = 0xD4; CRC32TAB[37].byte3 = 0x47;
			CRC32TAB[38].byte0 = 0xD2; CRC32TAB[38].byte1 = 0x0D; CRC32TAB[38].byte2 = 0x85; CRC32TAB[38].byte3 = 0xFD;
			CRC32TAB[39].byte0 = 0xA5; CRC32TAB[39].byte1 = 0x0A; CRC32TAB[39].byte2 = 0xB5; CRC32TAB[39].byte3 = 0x6B;
			CRC32TAB[40].byte0 = 0x35; CRC32TAB[40].byte1 = 0xB5; CRC32TAB[40].byte2 = 0xA8; CRC32TAB[40].byte3 = 0xFA;
			CRC32TAB[41].byte0 = 0x42; CRC32TAB[41].byte1 = 0xB2; CRC32TAB[41].byte2 = 0x98; CRC32TAB[41].byte3 = 0x6C;
			CRC32TAB[42].byte0 = 0xDB; CRC32TAB[42].byte1 = 0xBB; CRC32TAB[42].byte2 = 0xC9; CRC32TAB[42].byte3 = 0xD6;
			CRC32TAB[43].byte0 = 0xAC; CRC32TAB[43].byte1 = 0xBC; CRC32TAB[43].byte2 = 0xF9; CRC32TAB[43].byte3 = 0x40;
			CRC32TAB[44].byte0 = 0x32; CRC32TAB[44].byte1 = 0xD8; CRC32TAB[44].byte2 = 0x6C; CRC32TAB[44].byte3 = 0xE3;
			CRC32TAB[45].byte0 = 0x45; CRC32TAB[45].byte1 = 0xDF; CRC32TAB[45].byte2 = 0x5C; CRC32TAB[45].byte3 = 0x75;
			CRC32TAB[46].byte0 = 0xDC; CRC32TAB[46].byte1 = 0xD6; CRC32TAB[46].byte2 = 0x0D; CRC32TAB[46].byte3 = 0xCF;
			CRC32TAB[47].byte0 = 0xAB; CRC32TAB[47].byte1 = 0xD1; CRC32TAB[47].byte2 = 0x3D; CRC32TAB[47].byte3 = 0x59;
			CRC32TAB[48].byte0 = 0x26; CRC32TAB[48].byte1 = 0xD9; CRC32TAB[48].byte2 = 0x30; CRC32TAB[48].byte3 = 0xAC;
			CRC32TAB[49].byte0 = 0x51; CRC32TAB[49].byte1 = 0xDE; CRC32TAB[49].byte2 = 0x00; CRC32TAB[49].byte3 = 0x3A;
			CRC32TAB[50].byte0 = 0xC8; CRC32TAB[50].byte1 = 0xD7; CRC32TAB[50].byte2 = 0x51; CRC32TAB[50].byte3 = 0x80;
			CRC32TAB[51].byte0 = 0xBF; CRC32TAB[51].byte1 = 0xD0; CRC32TAB[51].byte2 = 0x61; CRC32TAB[51].byte3 = 0x16;
			CRC32TAB[52].byte0 = 0x21; CRC32TAB[52].byte1 = 0xB4; CRC32TAB[52].byte2 = 0xF4; CRC32TAB[52].byte3 = 0xB5;
			CRC32TAB[53].byte0 = 0x56; CRC32TAB[53].byte1 = 0xB3; CRC32TAB[53].byte2 = 0xC4; CRC32TAB[53].byte3 = 0x23;
			CRC32TAB[54].byte0 = 0xCF; CRC32TAB[54].byte1 = 0xBA; CRC32TAB[54].byte2 = 0x95; CRC32TAB[54].byte3 = 0x99;
			CRC32TAB[55].byte0 = 0xB8; CRC32TAB[55].byte1 = 0xBD; CRC32TAB[55].byte2 = 0xA5; CRC32TAB[55].byte3 = 0x0F;
			CRC32TAB[56].byte0 = 0x28; CRC32TAB[56].byte1 = 0x02; CRC32TAB[56].byte2 = 0xB8; CRC32TAB[56].byte3 = 0x9E;
			CRC32TAB[57].byte0 = 0x5F; CRC32TAB[57].byte1 = 0x05; CRC32TAB[57].byte2 = 0x88; CRC32TAB[57].byte3 = 0x08;
			CRC32TAB[58].byte0 = 0xC6; CRC32TAB[58].byte1 = 0x0C; CRC32TAB[58].byte2 = 0xD9; CRC32TAB[58].byte3 = 0xB2;
			CRC32TAB[59].byte0 = 0xB1; CRC32TAB[59].byte1 = 0x0B; CRC32TAB[59].byte2 = 0xE9; CRC32TAB[59].byte3 = 0x24;
			CRC32TAB[60].byte0 = 0x2F; CRC32TAB[60].byte1 = 0x6F; CRC32TAB[60].byte2 = 0x7C; CRC32TAB[60].byte3 = 0x87;
			CRC32TAB[61].byte0 = 0x58; CRC32TAB[61].byte1 = 0x68; CRC32TAB[61].byte2 = 0x4C; CRC32TAB[61].byte3 = 0x11;
			CRC32TAB[62].byte0 = 0xC1; CRC32TAB[62].byte1 = 0x61; CRC32TAB[62].byte2 = 0x1D; CRC32TAB[62].byte3 = 0xAB;
			CRC32TAB[63].byte0 = 0xB6; CRC32TAB[63].byte1 = 0x66; CRC32TAB[63].byte2 = 0x2D; CRC32TAB[63].byte3 = 0x3D;
			CRC32TAB[64].byte0 = 0x76; CRC32TAB[64].byte1 = 0xDC; CRC32TAB[64].byte2 = 0x41; CRC32TAB[64].byte3 = 0x90;
			CRC32TAB[65].byte0 = 0x01; CRC32TAB[65].byte1 = 0xDB; CRC32TAB[65].byte2 = 0x71; CRC32TAB[65].byte3 = 0x06;
			CRC32TAB[66].byte0 = 0x98; CRC32TAB[66].byte1 = 0xD2; CRC32TAB[66].byte2 = 0x20; CRC32TAB[66].byte3 = 0xBC;
			CRC32TAB[67].byte0 = 0xEF; CRC32TAB[67].byte1 = 0xD5; CRC32TAB[67].byte2 = 0x10; CRC32TAB[67].byte3 = 0x2A;
			CRC32TAB[68].byte0 = 0x71; CRC32TAB[68].byte1 = 0xB1; CRC32TAB[68].byte2 = 0x85; CRC32TAB[68].byte3 = 0x89;
			CRC32TAB[69].byte0 = 0x06; CRC32TAB[69].byte1 = 0xB6; CRC32TAB[69].byte2 = 0xB5; CRC32TAB[69].byte3 = 0x1F;
			CRC32TAB[70].byte0 = 0x9F; CRC32TAB[70].byte1 = 0xBF; CRC32TAB[70].byte2 = 0xE4; CRC32TAB[70].byte3 = 0xA5;
			CRC32TAB[71].byte0 = 0xE8; CRC32TAB[71].byte1 = 0xB8; CRC32TAB[71].byte2 = 0xD4; CRC32TAB[71].byte3 = 0x33;
			CRC32TAB[72].byte0 = 0x78; CRC32TAB[72].byte1 = 0x07; CRC32TAB[72].byte2 = 0xC9; CRC32TAB[72].byte3 = 0xA2;
			CRC32TAB[73].byte0 = 0x0F; CRC32TAB[73].byte1 = 0x00; CRC32TAB[73].byte2 = 0xF9; CRC32TAB[73].byte3 = 0x34;
			CRC32TAB[74].byte0 = 0x96; CRC32TAB[74].byte1 = 0x09; CRC32TAB[74].byte2 = 0xA8; CRC32TAB[74].byte3 = 0x8E;
			CRC32TAB[75].byte0 = 0xE1; CRC32TAB[75].byte1 = 0x0E; CRC32TAB[75].byte2 = 0x98; CRC32TAB[75].byte3 = 0x18;
			CRC32TAB[76].byte0 = 0x7F; CRC32TAB[76].byte1 = 0x6A; CRC32TAB[76].byte2 = 0x0D; CRC32TAB[76].byte3 = 0xBB;
			CRC32TAB[77].byte0 = 0x08; CRC32TAB[77].byte1 = 0x6D; CRC32TAB[77].byte2 = 0x3D; CRC32TAB[77].byte3 = 0x2D;
			CRC32TAB[78].byte0 = 0x91; CRC32TAB[78].byte1 = 0x64; CRC32TAB[78].byte2 = 0x6C; CRC32TAB[78].byte3 = 0x97;
			CRC32TAB[79].byte0 = 0xE6; CRC32TAB[79].byte1 = 0x63; CRC32TAB[79].byte2 = 0x5C; CRC32TAB[79].byte3 = 0x01;
			CRC32TAB[80].byte0 = 0x6B; CRC32TAB[80].byte1 = 0x6B; CRC32TAB[80].byte2 = 0x51; CRC32TAB[80].byte3 = 0xF4;
			CRC32TAB[81].byte0 = 0x1C; CRC32TAB[81].byte1 = 0x6C; CRC32TAB[81].byte2 = 0x61; CRC32TAB[81].byte3 = 0x62;
			CRC32TAB[82].byte0 = 0x85; CRC32TAB[82].byte1 = 0x65; CRC32TAB[82].byte2 = 0x30; CRC32TAB[82].byte3 = 0xD8;
			CRC32TAB[83].byte0 = 0xF2; CRC32TAB[83].byte1 = 0x62; CRC32TAB[83].byte2 = 0x00; CRC32TAB[83].byte3 = 0x4E;
			CRC32TAB[84].byte0 = 0x6C; CRC32TAB[84].byte1 = 0x06; CRC32TAB[84].byte2 = 0x95; CRC32TAB[84].byte3 = 0xED;
			CRC32TAB[85].byte0 = 0x1B; CRC32TAB[85].byte1 = 0x01; CRC32TAB[85].byte2 = 0xA5; CRC32TAB[85].byte3 = 0x7B;
			CRC32TAB[86].byte0 = 0x82; CRC32TAB[86].byte1 = 0x08; CRC32TAB[86].byte2 = 0xF4; CRC32TAB[86].byte3 = 0xC1;
			CRC32TAB[87].byte0 = 0xF5; CRC32TAB[87].byte1 = 0x0F; CRC32TAB[87].byte2 = 0xC4; CRC32TAB[87].byte3 = 0x57;
			CRC32TAB[88].byte0 = 0x65; CRC32TAB[88].byte1 = 0xB0; CRC32TAB[88].byte2 = 0xD9; CRC32TAB[88].byte3 = 0xC6;
			CRC32TAB[89].byte0 = 0x12; CRC32TAB[89].byte1 = 0xB7; CRC32TAB[89].byte2 = 0xE9; CRC32TAB[89].byte3 = 0x50;
			CRC32TAB[90].byte0 = 0x8B; CRC32TAB[90].byte1 = 0xBE; CRC32TAB[90].byte2 = 0xB8; CRC32TAB[90].byte3 = 0xEA;
			CRC32TAB[91].byte0 = 0xFC; CRC32TAB[91].byte1 = 0xB9; CRC32TAB[91].byte2 = 0x88; CRC32TAB[91].byte3 = 0x7C;
			CRC32TAB[92].byte0 = 0x62; CRC32TAB[92].byte1 = 0xDD; CRC32TAB[92].byte2 = 0x1D; CRC32TAB[92].byte3 = 0xDF;
			CRC32TAB[93].byte0 = 0x15; CRC32TAB[93].byte1 = 0xDA; CRC32TAB[93].byte2 = 0x2D; CRC32TAB[93].byte3 = 0x49;
			CRC32TAB[94].byte0 = 0x8C; CRC32TAB[94].byte1 = 0xD3; CRC32TAB[94].byte2 = 0x7C; CRC32TAB[94].byte3 = 0xF3;
			CRC32TAB[95].byte0 = 0xFB; CRC32TAB[95].byte1 = 0xD4; CRC32TAB[95].byte2 = 0x4C; CRC32TAB[95].byte3 = 0x65;
			CRC32TAB[96].byte0 = 0x4D; CRC32TAB[96].byte1 = 0xB2; CRC32TAB[96].byte2 = 0x61; CRC32TAB[96].byte3 = 0x58;
			CRC32TAB[97].byte0 = 0x3A; CRC32TAB[97].byte1 = 0xB5; CRC32TAB[97].byte2 = 0x51; CRC32TAB[97].byte3 = 0xCE;
			CRC32TAB[98].byte0 = 0xA3; CRC32TAB[98].byte1 = 0xBC; CRC32TAB[98].byte2 = 0x00; CRC32TAB[98].byte3 = 0x74;
			CRC32TAB[99].byte0 = 0xD4; CRC32TAB[99].byte1 = 0xBB; CRC32TAB[99].byte2 = 0x30; CRC32TAB[99].byte3 = 0xE2;
			CRC32TAB[100].byte0 = 0x4A; CRC32TAB[100].byte1 = 0xDF; CRC32TAB[100].byte2 = 0xA5; CRC32TAB[100].byte3 = 0x41;
			CRC32TAB[101].byte0 = 0x3D; CRC32TAB[101].byte1 = 0xD8; CRC32TAB[101].byte2 = 0x95; CRC32TAB[101].byte3 = 0xD7;
			CRC32TAB[102].byte0 = 0xA4; CRC32TAB[102].byte1 = 0xD1; CRC32TAB[102].byte2 = 0xC4; CRC32TAB[102].byte3 = 0x6D;
			CRC32TAB[103].byte0 = 0xD3; CRC32TAB[103].byte1 = 0xD6; CRC32TAB[103].byte2 = 0xF4; CRC32TAB[103].byte3 = 0xFB;
			CRC32TAB[104].byte0 = 0x43; CRC32TAB[104].byte1 = 0x69; CRC32TAB[104].byte2 = 0xE9; CRC32TAB[104].byte3 = 0x6A;
			CRC32TAB[105].byte0 = 0x34; CRC32TAB[105].byte1 = 0x6E; CRC32TAB[105].byte2 = 0xD9; CRC32TAB[105].byte3 = 0xFC;
			CRC32TAB[106].byte0 = 0xAD; CRC32TAB[106].byte1 = 0x67; CRC32TAB[106].byte2 = 0x88; CRC32TAB[106].byte3 = 0x46;
			CRC32TAB[107].byte0 = 0xDA; CRC32TAB[107].byte1 = 0x60; CRC32TAB[107].byte2 = 0xB8; CRC32TAB[107].byte3 = 0xD0;
			CRC32TAB[108].byte0 = 0x44; CRC32TAB[108].byte1 = 0x04; CRC32TAB[108].byte2 = 0x2D; CRC32TAB[108].byte3 = 0x73;
			CRC32TAB[109].byte0 = 0x33; CRC32TAB[109].byte1 = 0x03; CRC32TAB[109].byte2 = 0x1D; CRC32TAB[109].byte3 = 0xE5;
			CRC32TAB[110].byte0 = 0xAA; CRC32TAB[110].byte1 = 0x0A; CRC32TAB[110].byte2 = 0x4C; CRC32TAB[110].byte3 = 0x5F;
			CRC32TAB[111].byte0 = 0xDD; CRC32TAB[111].byte1 = 0x0D; CRC32TAB[111].byte2 = 0x7C; CRC32TAB[111].byte3 = 0xC9;
			CRC32TAB[112].byte0 = 0x50; CRC32TAB[112].byte1 = 0x05; CRC32TAB[112].byte2 = 0x71; CRC32TAB[112].byte3 = 0x3C;
			CRC32TAB[113].byte0 = 0x27; CRC32TAB[113].byte1 = 0x02; CRC32TAB[113].byte2 = 0x41; CRC32TAB[113].byte3 = 0xAA;
			CRC32TAB[114].byte0 = 0xBE; CRC32TAB[114].byte1 = 0x0B; CRC32TAB[114].byte2 = 0x10; CRC32TAB[114].byte3 = 0x10;
			CRC32TAB[115].byte0 = 0xC9; CRC32TAB[115].byte1 = 0x0C; CRC32TAB[115].byte2 = 0x20; CRC32TAB[115].byte3 = 0x86;
			CRC32TAB[116].byte0 = 0x57; CRC32TAB[116].byte1 = 0x68; CRC32TAB[116].byte2 = 0xB5; CRC32TAB[116].byte3 = 0x25;
			CRC32TAB[117].byte0 = 0x20; CRC32TAB[117].byte1 = 0x6F; CRC32TAB[117].byte2 = 0x85; CRC32TAB[117].byte3 = 0xB3;
			CRC32TAB[118].byte0 = 0xB9; CRC32TAB[118].byte1 = 0x66; CRC32TAB[118].byte2 = 0xD4; CRC32TAB[118].byte3 = 0x09;
			CRC32TAB[119].byte0 = 0xCE; CRC32TAB[119].byte1 = 0x61; CRC32TAB[119].byte2 = 0xE4; CRC32TAB[119].byte3 = 0x9F;
			CRC32TAB[120].byte0 = 0x5E; CRC32TAB[120].byte1 = 0xDE; CRC32TAB[120].byte2 = 0xF9; CRC32TAB[120].byte3 = 0x0E;
			CRC32TAB[121].byte0 = 0x29; CRC32TAB[121].byte1 = 0xD9; CRC32TAB[121].byte2 = 0xC9; CRC32TAB[121].byte3 = 0x98;
			CRC32TAB[122].byte0 = 0xB0; CRC32TAB[122].byte1 = 0xD0; CRC32TAB[122].byte2 = 0x98; CRC32TAB[122].byte3 = 0x22;
			CRC32TAB[123].byte0 = 0xC7; CRC32TAB[123].byte1 = 0xD7; CRC32TAB[123].byte2 = 0xA8; CRC32TAB[123].byte3 = 0xB4;
			CRC32TAB[124].byte0 = 0x59; CRC32TAB[124].byte1 = 0xB3; CRC32TAB[124].byte2 = 0x3D; CRC32TAB[124].byte3 = 0x17;
			CRC32TAB[125].byte0 = 0x2E; CRC32TAB[125].byte1 = 0xB4; CRC32TAB[125].byte2 = 0x0D; CRC32TAB[125].byte3 = 0x81;
			CRC32TAB[126].byte0 = 0xB7; CRC32TAB[126].byte1 = 0xBD; CRC32TAB[126].byte2 = 0x5C; CRC32TAB[126].byte3 = 0x3B;
			CRC32TAB[127].byte0 = 0xC0; CRC32TAB[127].byte1 = 0xBA; CRC32TAB[127].byte2 = 0x6C; CRC32TAB[127].byte3 = 0xAD;
			// Row 128 is selected when the low byte and the input differ only in their top bit,
			// for example a low byte of 0x80 with input 0x00.
			CRC32TAB[128].byte0 = 0xED; CRC32TAB[128].byte1 = 0xB8; CRC32TAB[128].byte2 = 0x83; CRC32TAB[128].byte3 = 0x20;
			CRC32TAB[129].byte0 = 0x9A; CRC32TAB[129].byte1 = 0xBF; CRC32TAB[129].byte2 = 0xB3; CRC32TAB[129].byte3 = 0xB6;
			CRC32TAB[130].byte0 = 0x03; CRC32TAB[130].byte1 = 0xB6; CRC32TAB[130].byte2 = 0xE2; CRC32TAB[130].byte3 = 0x0C;
			CRC32TAB[131].byte0 = 0x74; CRC32TAB[131].byte1 = 0xB1; CRC32TAB[131].byte2 = 0xD2; CRC32TAB[131].byte3 = 0x9A;
			CRC32TAB[132].byte0 = 0xEA; CRC32TAB[132].byte1 = 0xD5; CRC32TAB[132].byte2 = 0x47; CRC32TAB[132].byte3 = 0x39;
			CRC32TAB[133].byte0 = 0x9D; CRC32TAB[133].byte1 = 0xD2; CRC32TAB[133].byte2 = 0x77; CRC32TAB[133].byte3 = 0xAF;
			CRC32TAB[134].byte0 = 0x04; CRC32TAB[134].byte1 = 0xDB; CRC32TAB[134].byte2 = 0x26; CRC32TAB[134].byte3 = 0x15;
			CRC32TAB[135].byte0 = 0x73; CRC32TAB[135].byte1 = 0xDC; CRC32TAB[135].byte2 = 0x16; CRC32TAB[135].byte3 = 0x83;
			CRC32TAB[136].byte0 = 0xE3; CRC32TAB[136].byte1 = 0x63; CRC32TAB[136].byte2 = 0x0B; CRC32TAB[136].byte3 = 0x12;
			CRC32TAB[137].byte0 = 0x94; CRC32TAB[137].byte1 = 0x64; CRC32TAB[137].byte2 = 0x3B; CRC32TAB[137].byte3 = 0x84;
			CRC32TAB[138].byte0 = 0x0D; CRC32TAB[138].byte1 = 0x6D; CRC32TAB[138].byte2 = 0x6A; CRC32TAB[138].byte3 = 0x3E;
			CRC32TAB[139].byte0 = 0x7A; CRC32TAB[139].byte1 = 0x6A; CRC32TAB[139].byte2 = 0x5A; CRC32TAB[139].byte3 = 0xA8;
			CRC32TAB[140].byte0 = 0xE4; CRC32TAB[140].byte1 = 0x0E; CRC32TAB[140].byte2 = 0xCF; CRC32TAB[140].byte3 = 0x0B;
			CRC32TAB[141].byte0 = 0x93; CRC32TAB[141].byte1 = 0x09; CRC32TAB[141].byte2 = 0xFF; CRC32TAB[141].byte3 = 0x9D;
			CRC32TAB[142].byte0 = 0x0A; CRC32TAB[142].byte1 = 0x00; CRC32TAB[142].byte2 = 0xAE; CRC32TAB[142].byte3 = 0x27;
			CRC32TAB[143].byte0 = 0x7D; CRC32TAB[143].byte1 = 0x07; CRC32TAB[143].byte2 = 0x9E; CRC32TAB[143].byte3 = 0xB1;
			CRC32TAB[144].byte0 = 0xF0; CRC32TAB[144].byte1 = 0x0F; CRC32TAB[144].byte2 = 0x93; CRC32TAB[144].byte3 = 0x44;
			CRC32TAB[145].byte0 = 0x87; CRC32TAB[145].byte1 = 0x08; CRC32TAB[145].byte2 = 0xA3; CRC32TAB[145].byte3 = 0xD2;
			CRC32TAB[146].byte0 = 0x1E; CRC32TAB[146].byte1 = 0x01; CRC32TAB[146].byte2 = 0xF2; CRC32TAB[146].byte3 = 0x68;
			CRC32TAB[147].byte0 = 0x69; CRC32TAB[147].byte1 = 0x06; CRC32TAB[147].byte2 = 0xC2; CRC32TAB[147].byte3 = 0xFE;
			CRC32TAB[148].byte0 = 0xF7; CRC32TAB[148].byte1 = 0x62; CRC32TAB[148].byte2 = 0x57; CRC32TAB[148].byte3 = 0x5D;
			CRC32TAB[149].byte0 = 0x80; CRC32TAB[149].byte1 = 0x65; CRC32TAB[149].byte2 = 0x67; CRC32TAB[149].byte3 = 0xCB;
			CRC32TAB[150].byte0 = 0x19; CRC32TAB[150].byte1 = 0x6C; CRC32TAB[150].byte2 = 0x36; CRC32TAB[150].byte3 = 0x71;
			CRC32TAB[151].byte0 = 0x6E; CRC32TAB[151].byte1 = 0x6B; CRC32TAB[151].byte2 = 0x06; CRC32TAB[151].byte3 = 0xE7;
			CRC32TAB[152].byte0 = 0xFE; CRC32TAB[152].byte1 = 0xD4; CRC32TAB[152].byte2 = 0x1B; CRC32TAB[152].byte3 = 0x76;
			CRC32TAB[153].byte0 = 0x89; CRC32TAB[153].byte1 = 0xD3; CRC32TAB[153].byte2 = 0x2B; CRC32TAB[153].byte3 = 0xE0;
			CRC32TAB[154].byte0 = 0x10; CRC32TAB[154].byte1 = 0xDA; CRC32TAB[154].byte2 = 0x7A; CRC32TAB[154].byte3 = 0x5A;
			CRC32TAB[155].byte0 = 0x67; CRC32TAB[155].byte1 = 0xDD; CRC32TAB[155].byte2 = 0x4A; CRC32TAB[155].byte3 = 0xCC;
			CRC32TAB[156].byte0 = 0xF9; CRC32TAB[156].byte1 = 0xB9; CRC32TAB[156].byte2 = 0xDF; CRC32TAB[156].byte3 = 0x6F;
			CRC32TAB[157].byte0 = 0x8E; CRC32TAB[157].byte1 = 0xBE; CRC32TAB[157].byte2 = 0xEF; CRC32TAB[157].byte3 = 0xF9;
			CRC32TAB[158].byte0 = 0x17; CRC32TAB[158].byte1 = 0xB7; CRC32TAB[158].byte2 = 0xBE; CRC32TAB[158].byte3 = 0x43;
			CRC32TAB[159].byte0 = 0x60; CRC32TAB[159].byte1 = 0xB0; CRC32TAB[159].byte2 = 0x8E; CRC32TAB[159].byte3 = 0xD5;
			CRC32TAB[160].byte0 = 0xD6; CRC32TAB[160].byte1 = 0xD6; CRC32TAB[160].byte2 = 0xA3; CRC32TAB[160].byte3 = 0xE8;
			CRC32TAB[161].byte0 = 0xA1; CRC32TAB[161].byte1 = 0xD1; CRC32TAB[161].byte2 = 0x93; CRC32TAB[161].byte3 = 0x7E;
			CRC32TAB[162].byte0 = 0x38; CRC32TAB[162].byte1 = 0xD8; CRC32TAB[162].byte2 = 0xC2; CRC32TAB[162].byte3 = 0xC4;
			CRC32TAB[163].byte0 = 0x4F; CRC32TAB[163].byte1 = 0xDF; CRC32TAB[163].byte2 = 0xF2; CRC32TAB[163].byte3 = 0x52;
			CRC32TAB[164].byte0 = 0xD1; CRC32TAB[164].byte1 = 0xBB; CRC32TAB[164].byte2 = 0x67; CRC32TAB[164].byte3 = 0xF1;
			CRC32TAB[165].byte0 = 0xA6; CRC32TAB[165].byte1 = 0xBC; CRC32TAB[165].byte2 = 0x57; CRC32TAB[165].byte3 = 0x67;
			CRC32TAB[166].byte0 = 0x3F; CRC32TAB[166].byte1 = 0xB5; CRC32TAB[166].byte2 = 0x06; CRC32TAB[166].byte3 = 0xDD;
			CRC32TAB[167].byte0 = 0x48; CRC32TAB[167].byte1 = 0xB2; CRC32TAB[167].byte2 = 0x36; CRC32TAB[167].byte3 = 0x4B;
			CRC32TAB[168].byte0 = 0xD8; CRC32TAB[168].byte1 = 0x0D; CRC32TAB[168].byte2 = 0x2B; CRC32TAB[168].byte3 = 0xDA;
			CRC32TAB[169].byte0 = 0xAF; CRC32TAB[169].byte1 = 0x0A; CRC32TAB[169].byte2 = 0x1B; CRC32TAB[169].byte3 = 0x4C;
			CRC32TAB[170].byte0 = 0x36; CRC32TAB[170].byte1 = 0x03; CRC32TAB[170].byte2 = 0x4A; CRC32TAB[170].byte3 = 0xF6;
			CRC32TAB[171].byte0 = 0x41; CRC32TAB[171].byte1 = 0x04; CRC32TAB[171].byte2 = 0x7A; CRC32TAB[171].byte3 = 0x60;
			CRC32TAB[172].byte0 = 0xDF; CRC32TAB[172].byte1 = 0x60; CRC32TAB[172].byte2 = 0xEF; CRC32TAB[172].byte3 = 0xC3;
			CRC32TAB[173].byte0 = 0xA8; CRC32TAB[173].byte1 = 0x67; CRC32TAB[173].byte2 = 0xDF; CRC32TAB[173].byte3 = 0x55;
			CRC32TAB[174].byte0 = 0x31; CRC32TAB[174].byte1 = 0x6E; CRC32TAB[174].byte2 = 0x8E; CRC32TAB[174].byte3 = 0xEF;
			CRC32TAB[175].byte0 = 0x46; CRC32TAB[175].byte1 = 0x69; CRC32TAB[175].byte2 = 0xBE; CRC32TAB[175].byte3 = 0x79;
			CRC32TAB[176].byte0 = 0xCB; CRC32TAB[176].byte1 = 0x61; CRC32TAB[176].byte2 = 0xB3; CRC32TAB[176].byte3 = 0x8C;
			CRC32TAB[177].byte0 = 0xBC; CRC32TAB[177].byte1 = 0x66; CRC32TAB[177].byte2 = 0x83; CRC32TAB[177].byte3 = 0x1A;
			CRC32TAB[178].byte0 = 0x25; CRC32TAB[178].byte1 = 0x6F; CRC32TAB[178].byte2 = 0xD2; CRC32TAB[178].byte3 = 0xA0;
			CRC32TAB[179].byte0 = 0x52; CRC32TAB[179].byte1 = 0x68; CRC32TAB[179].byte2 = 0xE2; CRC32TAB[179].byte3 = 0x36;
			CRC32TAB[180].byte0 = 0xCC; CRC32TAB[180].byte1 = 0x0C; CRC32TAB[180].byte2 = 0x77; CRC32TAB[180].byte3 = 0x95;
			CRC32TAB[181].byte0 = 0xBB; CRC32TAB[181].byte1 = 0x0B; CRC32TAB[181].byte2 = 0x47; CRC32TAB[181].byte3 = 0x03;
			CRC32TAB[182].byte0 = 0x22; CRC32TAB[182].byte1 = 0x02; CRC32TAB[182].byte2 = 0x16; CRC32TAB[182].byte3 = 0xB9;
			CRC32TAB[183].byte0 = 0x55; CRC32TAB[183].byte1 = 0x05; CRC32TAB[183].byte2 = 0x26; CRC32TAB[183].byte3 = 0x2F;
			CRC32TAB[184].byte0 = 0xC5; CRC32TAB[184].byte1 = 0xBA; CRC32TAB[184].byte2 = 0x3B; CRC32TAB[184].byte3 = 0xBE;
			CRC32TAB[185].byte0 = 0xB2; CRC32TAB[185].byte1 = 0xBD; CRC32TAB[185].byte2 = 0x0B; CRC32TAB[185].byte3 = 0x28;
			CRC32TAB[186].byte0 = 0x2B; CRC32TAB[186].byte1 = 0xB4; CRC32TAB[186].byte2 = 0x5A; CRC32TAB[186].byte3 = 0x92;
			CRC32TAB[187].byte0 = 0x5C; CRC32TAB[187].byte1 = 0xB3; CRC32TAB[187].byte2 = 0x6A; CRC32TAB[187].byte3 = 0x04;
			CRC32TAB[188].byte0 = 0xC2; CRC32TAB[188].byte1 = 0xD7; CRC32TAB[188].byte2 = 0xFF; CRC32TAB[188].byte3 = 0xA7;
			CRC32TAB[189].byte0 = 0xB5; CRC32TAB[189].byte1 = 0xD0; CRC32TAB[189].byte2 = 0xCF; CRC32TAB[189].byte3 = 0x31;
			CRC32TAB[190].byte0 = 0x2C; CRC32TAB[190].byte1 = 0xD9; CRC32TAB[190].byte2 = 0x9E; CRC32TAB[190].byte3 = 0x8B;
			CRC32TAB[191].byte0 = 0x5B; CRC32TAB[191].byte1 = 0xDE; CRC32TAB[191].byte2 = 0xAE; CRC32TAB[191].byte3 = 0x1D;
			CRC32TAB[192].byte0 = 0x9B; CRC32TAB[192].byte1 = 0x64; CRC32TAB[192].byte2 = 0xC2; CRC32TAB[192].byte3 = 0xB0;
			CRC32TAB[193].byte0 = 0xEC; CRC32TAB[193].byte1 = 0x63; CRC32TAB[193].byte2 = 0xF2; CRC32TAB[193].byte3 = 0x26;
			CRC32TAB[194].byte0 = 0x75; CRC32TAB[194].byte1 = 0x6A; CRC32TAB[194].byte2 = 0xA3; CRC32TAB[194].byte3 = 0x9C;
			CRC32TAB[195].byte0 = 0x02; CRC32TAB[195].byte1 = 0x6D; CRC32TAB[195].byte2 = 0x93; CRC32TAB[195].byte3 = 0x0A;
			CRC32TAB[196].byte0 = 0x9C; CRC32TAB[196].byte1 = 0x09; CRC32TAB[196].byte2 = 0x06; CRC32TAB[196].byte3 = 0xA9;
			CRC32TAB[197].byte0 = 0xEB; CRC32TAB[197].byte1 = 0x0E; CRC32TAB[197].byte2 = 0x36; CRC32TAB[197].byte3 = 0x3F;
			CRC32TAB[198].byte0 = 0x72; CRC32TAB[198].byte1 = 0x07; CRC32TAB[198].byte2 = 0x67; CRC32TAB[198].byte3 = 0x85;
			CRC32TAB[199].byte0 = 0x05; CRC32TAB[199].byte1 = 0x00; CRC32TAB[199].byte2 = 0x57; CRC32TAB[199].byte3 = 0x13;
			CRC32TAB[200].byte0 = 0x95; CRC32TAB[200].byte1 = 0xBF; CRC32TAB[200].byte2 = 0x4A; CRC32TAB[200].byte3 = 0x82;
			CRC32TAB[201].byte0 = 0xE2; CRC32TAB[201].byte1 = 0xB8; CRC32TAB[201].byte2 = 0x7A; CRC32TAB[201].byte3 = 0x14;
			CRC32TAB[202].byte0 = 0x7B; CRC32TAB[202].byte1 = 0xB1; CRC32TAB[202].byte2 = 0x2B; CRC32TAB[202].byte3 = 0xAE;
			CRC32TAB[203].byte0 = 0x0C; CRC32TAB[203].byte1 = 0xB6; CRC32TAB[203].byte2 = 0x1B; CRC32TAB[203].byte3 = 0x38;
			CRC32TAB[204].byte0 = 0x92; CRC32TAB[204].byte1 = 0xD2; CRC32TAB[204].byte2 = 0x8E; CRC32TAB[204].byte3 = 0x9B;
			CRC32TAB[205].byte0 = 0xE5; CRC32TAB[205].byte1 = 0xD5; CRC32TAB[205].byte2 = 0xBE; CRC32TAB[205].byte3 = 0x0D;
			CRC32TAB[206].byte0 = 0x7C; CRC32TAB[206].byte1 = 0xDC; CRC32TAB[206].byte2 = 0xEF; CRC32TAB[206].byte3 = 0xB7;
			CRC32TAB[207].byte0 = 0x0B; CRC32TAB[207].byte1 = 0xDB; CRC32TAB[207].byte2 = 0xDF; CRC32TAB[207].byte3 = 0x21;
			CRC32TAB[208].byte0 = 0x86; CRC32TAB[208].byte1 = 0xD3; CRC32TAB[208].byte2 = 0xD2; CRC32TAB[208].byte3 = 0xD4;
			CRC32TAB[209].byte0 = 0xF1; CRC32TAB[209].byte1 = 0xD4; CRC32TAB[209].byte2 = 0xE2; CRC32TAB[209].byte3 = 0x42;
			CRC32TAB[210].byte0 = 0x68; CRC32TAB[210].byte1 = 0xDD; CRC32TAB[210].byte2 = 0xB3; CRC32TAB[210].byte3 = 0xF8;
			CRC32TAB[211].byte0 = 0x1F; CRC32TAB[211].byte1 = 0xDA; CRC32TAB[211].byte2 = 0x83; CRC32TAB[211].byte3 = 0x6E;
			CRC32TAB[212].byte0 = 0x81; CRC32TAB[212].byte1 = 0xBE; CRC32TAB[212].byte2 = 0x16; CRC32TAB[212].byte3 = 0xCD;
			CRC32TAB[213].byte0 = 0xF6; CRC32TAB[213].byte1 = 0xB9; CRC32TAB[213].byte2 = 0x26; CRC32TAB[213].byte3 = 0x5B;
			CRC32TAB[214].byte0 = 0x6F; CRC32TAB[214].byte1 = 0xB0; CRC32TAB[214].byte2 = 0x77; CRC32TAB[214].byte3 = 0xE1;
			CRC32TAB[215].byte0 = 0x18; CRC32TAB[215].byte1 = 0xB7; CRC32TAB[215].byte2 = 0x47; CRC32TAB[215].byte3 = 0x77;
			CRC32TAB[216].byte0 = 0x88; CRC32TAB[216].byte1 = 0x08; CRC32TAB[216].byte2 = 0x5A; CRC32TAB[216].byte3 = 0xE6;
			CRC32TAB[217].byte0 = 0xFF; CRC32TAB[217].byte1 = 0x0F; CRC32TAB[217].byte2 = 0x6A; CRC32TAB[217].byte3 = 0x70;
			CRC32TAB[218].byte0 = 0x66; CRC32TAB[218].byte1 = 0x06; CRC32TAB[218].byte2 = 0x3B; CRC32TAB[218].byte3 = 0xCA;
			CRC32TAB[219].byte0 = 0x11; CRC32TAB[219].byte1 = 0x01; CRC32TAB[219].byte2 = 0x0B; CRC32TAB[219].byte3 = 0x5C;
			CRC32TAB[220].byte0 = 0x8F; CRC32TAB[220].byte1 = 0x65; CRC32TAB[220].byte2 = 0x9E; CRC32TAB[220].byte3 = 0xFF;
			CRC32TAB[221].byte0 = 0xF8; CRC32TAB[221].byte1 = 0x62; CRC32TAB[221].byte2 = 0xAE; CRC32TAB[221].byte3 = 0x69;
			CRC32TAB[222].byte0 = 0x61; CRC32TAB[222].byte1 = 0x6B; CRC32TAB[222].byte2 = 0xFF; CRC32TAB[222].byte3 = 0xD3;
			CRC32TAB[223].byte0 = 0x16; CRC32TAB[223].byte1 = 0x6C; CRC32TAB[223].byte2 = 0xCF; CRC32TAB[223].byte3 = 0x45;
			CRC32TAB[224].byte0 = 0xA0; CRC32TAB[224].byte1 = 0x0A; CRC32TAB[224].byte2 = 0xE2; CRC32TAB[224].byte3 = 0x78;
			CRC32TAB[225].byte0 = 0xD7; CRC32TAB[225].byte1 = 0x0D; CRC32TAB[225].byte2 = 0xD2; CRC32TAB[225].byte3 = 0xEE;
			CRC32TAB[226].byte0 = 0x4E; CRC32TAB[226].byte1 = 0x04; CRC32TAB[226].byte2 = 0x83; CRC32TAB[226].byte3 = 0x54;
			CRC32TAB[227].byte0 = 0x39; CRC32TAB[227].byte1 = 0x03; CRC32TAB[227].byte2 = 0xB3; CRC32TAB[227].byte3 = 0xC2;
			CRC32TAB[228].byte0 = 0xA7; CRC32TAB[228].byte1 = 0x67; CRC32TAB[228].byte2 = 0x26; CRC32TAB[228].byte3 = 0x61;
			CRC32TAB[229].byte0 = 0xD0; CRC32TAB[229].byte1 = 0x60; CRC32TAB[229].byte2 = 0x16; CRC32TAB[229].byte3 = 0xF7;
			CRC32TAB[230].byte0 = 0x49; CRC32TAB[230].byte1 = 0x69; CRC32TAB[230].byte2 = 0x47; CRC32TAB[230].byte3 = 0x4D;
			CRC32TAB[231].byte0 = 0x3E; CRC32TAB[231].byte1 = 0x6E; CRC32TAB[231].byte2 = 0x77; CRC32TAB[231].byte3 = 0xDB;
			CRC32TAB[232].byte0 = 0xAE; CRC32TAB[232].byte1 = 0xD1; CRC32TAB[232].byte2 = 0x6A; CRC32TAB[232].byte3 = 0x4A;
			CRC32TAB[233].byte0 = 0xD9; CRC32TAB[233].byte1 = 0xD6; CRC32TAB[233].byte2 = 0x5A; CRC32TAB[233].byte3 = 0xDC;
			CRC32TAB[234].byte0 = 0x40; CRC32TAB[234].byte1 = 0xDF; CRC32TAB[234].byte2 = 0x0B; CRC32TAB[234].byte3 = 0x66;
			CRC32TAB[235].byte0 = 0x37; CRC32TAB[235].byte1 = 0xD8; CRC32TAB[235].byte2 = 0x3B; CRC32TAB[235].byte3 = 0xF0;
			CRC32TAB[236].byte0 = 0xA9; CRC32TAB[236].byte1 = 0xBC; CRC32TAB[236].byte2 = 0xAE; CRC32TAB[236].byte3 = 0x53;
			CRC32TAB[237].byte0 = 0xDE; CRC32TAB[237].byte1 = 0xBB; CRC32TAB[237].byte2 = 0x9E; CRC32TAB[237].byte3 = 0xC5;
			CRC32TAB[238].byte0 = 0x47; CRC32TAB[238].byte1 = 0xB2; CRC32TAB[238].byte2 = 0xCF; CRC32TAB[238].byte3 = 0x7F;
			CRC32TAB[239].byte0 = 0x30; CRC32TAB[239].byte1 = 0xB5; CRC32TAB[239].byte2 = 0xFF; CRC32TAB[239].byte3 = 0xE9;
			CRC32TAB[240].byte0 = 0xBD; CRC32TAB[240].byte1 = 0xBD; CRC32TAB[240].byte2 = 0xF2; CRC32TAB[240].byte3 = 0x1C;
			CRC32TAB[241].byte0 = 0xCA; CRC32TAB[241].byte1 = 0xBA; CRC32TAB[241].byte2 = 0xC2; CRC32TAB[241].byte3 = 0x8A;
			CRC32TAB[242].byte0 = 0x53; CRC32TAB[242].byte1 = 0xB3; CRC32TAB[242].byte2 = 0x93; CRC32TAB[242].byte3 = 0x30;
			CRC32TAB[243].byte0 = 0x24; CRC32TAB[243].byte1 = 0xB4; CRC32TAB[243].byte2 = 0xA3; CRC32TAB[243].byte3 = 0xA6;
			CRC32TAB[244].byte0 = 0xBA; CRC32TAB[244].byte1 = 0xD0; CRC32TAB[244].byte2 = 0x36; CRC32TAB[244].byte3 = 0x05;
			CRC32TAB[245].byte0 = 0xCD; CRC32TAB[245].byte1 = 0xD7; CRC32TAB[245].byte2 = 0x06; CRC32TAB[245].byte3 = 0x93;
			CRC32TAB[246].byte0 = 0x54; CRC32TAB[246].byte1 = 0xDE; CRC32TAB[246].byte2 = 0x57; CRC32TAB[246].byte3 = 0x29;
			CRC32TAB[247].byte0 = 0x23; CRC32TAB[247].byte1 = 0xD9; CRC32TAB[247].byte2 = 0x67; CRC32TAB[247].byte3 = 0xBF;
			CRC32TAB[248].byte0 = 0xB3; CRC32TAB[248].byte1 = 0x66; CRC32TAB[248].byte2 = 0x7A; CRC32TAB[248].byte3 = 0x2E;
			CRC32TAB[249].byte0 = 0xC4; CRC32TAB[249].byte1 = 0x61; CRC32TAB[249].byte2 = 0x4A; CRC32TAB[249].byte3 = 0xB8;
			CRC32TAB[250].byte0 = 0x5D; CRC32TAB[250].byte1 = 0x68; CRC32TAB[250].byte2 = 0x1B; CRC32TAB[250].byte3 = 0x02;
			CRC32TAB[251].byte0 = 0x2A; CRC32TAB[251].byte1 = 0x6F; CRC32TAB[251].byte2 = 0x2B; CRC32TAB[251].byte3 = 0x94;
			CRC32TAB[252].byte0 = 0xB4; CRC32TAB[252].byte1 = 0x0B; CRC32TAB[252].byte2 = 0xBE; CRC32TAB[252].byte3 = 0x37;
			CRC32TAB[253].byte0 = 0xC3; CRC32TAB[253].byte1 = 0x0C; CRC32TAB[253].byte2 = 0x8E; CRC32TAB[253].byte3 = 0xA1;
			CRC32TAB[254].byte0 = 0x5A; CRC32TAB[254].byte1 = 0x05; CRC32TAB[254].byte2 = 0xDF; CRC32TAB[254].byte3 = 0x1B;
			// Row 255 is the last one and is selected when the low byte and the input are bitwise
			// complements, such as a low byte of 0xFF with input 0x00. That is the case for a zero
			// input byte right after Init_CRC32.
			CRC32TAB[255].byte0 = 0x2D; CRC32TAB[255].byte1 = 0x02; CRC32TAB[255].byte2 = 0xEF; CRC32TAB[255].byte3 = 0x8D;
		}
		catch (Exception ex)
		{
			// The exception is logged and not rethrown. Any rows not yet written when it occurred
			// keep their zero bytes, and later lookups of those rows act as a plain shift.
			_log.ErrorException(ex.Message, ex);
		}
		finally
		{	
			// Always logs the END entry, whether the table was filled completely or not.
			_log.Debug("END: Init_CRC32TAB");	
		}
	}//End Function 

	/// <summary>
	/// Returns the starting accumulator, with all four bytes 0xFF, whatever bytes are passed in.
	/// The parameter is a struct copy, so the caller must use the returned value, for example acc =
	/// calc.Init_CRC32(acc). Passing the old value changes nothing, because every byte is
	/// overwritten.
	/// </summary>
	public DWORD Init_CRC32(DWORD CRCACC)
	{
		try
		{		
			
			// Logs the START entry for this method under the table-setup label; the END entry
			// below uses the method's own name.
			_log.Debug("START: Init_CRC32TAB");	
	
			// Starting from all ones rather than zeros means leading zero bytes affect the result.
			// From an all-zero accumulator, a 0x00 input selects row 0, which shifts zeros into
			// zeros, so any number of leading 0x00 bytes would leave the value unchanged.
			CRCACC.byte0 = 0xFF; CRCACC.byte1 = 0xFF;
			CRCACC.byte2 = 0xFF; CRCACC.byte3 = 0xFF;
		}
		catch (Exception ex)
		{
			// Only the logging calls can realistically fail here. Such a failure is logged, and
			// execution continues to the return below.
			_log.ErrorException(ex.Message, ex);
		}
		finally
		{	
			// Logs the END entry even if the assignments above did not run.
			_log.Debug("END: Init_CRC32");	
		}

		// Returned after the try block, so the caller always gets a value. If the START log call
		// threw before the assignments, the argument comes back unchanged instead of as FF FF FF
		// FF.
		return CRCACC;
	}//End Function

	/// <summary>
	/// Performs one update step for a single character and returns the new accumulator. For
	/// example, from FF FF FF FF with 'A' (0x41), the index is 0xFF ^ 0x41 = 0xBE, which is 190.
	/// Row 190 is 2C D9 9E 8B, so the result is byte0 0x2C, byte1 0xFF^0xD9 = 0x26, byte2 0xFF^0x9E
	/// = 0x61 and byte3 0xFF^0x8B = 0x74. The arithmetic matches one iteration of CALCC32, so
	/// feeding characters one by one gives the same value as one CALCC32 call over them, provided
	/// each is at most 0xFF.
	/// </summary>
	public DWORD UpdateCrc(char chrNewData, DWORD CRCACC)
	{
		byte tmpbyte;
		DWORD tmpDWORD;
		
		try
		{		
			_log.Debug("START: UpdateCrc");	
			// Convert.ToByte(char) throws OverflowException for any character above 0xFF. The
			// catch below logs it, and because no accumulator byte has been changed yet, the value
			// returns unchanged: that character is effectively skipped.
			tmpbyte = Convert.ToByte(chrNewData);
			// Both operands are bytes, so the XOR lies in 0 to 255 and always falls inside the
			// table. Indexing an array of structs copies the row into tmpDWORD, so the table
			// itself is never modified here.
			tmpDWORD = CRC32TAB[CRCACC.byte3 ^ tmpbyte];
			// The order matters. Each line reads a byte before that byte is overwritten on the
			// next line: byte3 takes the old byte2, then byte2 takes the old byte1, then byte1
			// takes the old byte0. Running these lines bottom to top would copy already-updated
			// bytes and shift the wrong values.
			CRCACC.byte3 = (byte)(CRCACC.byte2 ^ tmpDWORD.byte3);
			CRCACC.byte2 = (byte)(CRCACC.byte1 ^ tmpDWORD.byte2);
			CRCACC.byte1 = (byte)(CRCACC.byte0 ^ tmpDWORD.byte1);
			// No byte shifts into the top position, so byte0 becomes just the row's byte0,
			// equivalent to XORing it with zero.
			CRCACC.byte0 = (byte)tmpDWORD.byte0;
		}
		catch (Exception ex)
		{
			// Catches the overflow from Convert.ToByte or a logging failure. The exception is
			// logged, and the accumulator comes back unchanged unless the failure happened after
			// the assignments.
			_log.ErrorException(ex.Message, ex);
		}
		finally
		{	
			_log.Debug("END: UpdateCrc");	
		}

		// The returned struct is the method's only output; the caller's argument and the
		// Accumulator field are left untouched.
		return CRCACC;
	}
//------------------------------------------------------------------
	
	public DWORD CALCC32(DWORD CRCACC, char[] chrBuffer, int intStart,int intEnd)
	{

		// Runs the update step over chrBuffer from index intStart up to, but not including,
		// intEnd, and returns the new accumulator. With intStart 2 and intEnd 5 it processes
		// indices 2, 3 and 4. When intEnd is less than or equal to intStart the loop does nothing,
		// and the input comes back unchanged, even for a null buffer, because the buffer is never
		// touched.
		int iter;
		DWORD tmpDWORD;

		try
		{		
			// Logs once per call rather than once per character, unlike calling UpdateCrc in a
			// loop.
			_log.Debug("START: CALCC32");	
			// No bounds are checked before the loop. A negative intStart, an intEnd past the
			// buffer length or a null buffer fails on the first bad access inside the loop and
			// ends in the catch below.
			for(iter = intStart; iter < intEnd;iter++)
			{
				// Here the char is XORed with a byte without conversion, so both operands are
				// promoted to int. Characters up to 0xFF index rows 0 to 255 as in UpdateCrc. A
				// character above 0xFF produces an index past 255, and the lookup throws
				// IndexOutOfRangeException. The loop then stops, the remaining characters are not
				// processed, and the result covers only the characters before it.
				tmpDWORD=(DWORD)CRC32TAB[CRCACC.byte3 ^ chrBuffer[iter]];
				// Same shift order as in UpdateCrc: each byte is read before it is overwritten,
				// moving the accumulator one byte toward byte3 while XORing in the row.
				CRCACC.byte3 = (byte)(CRCACC.byte2 ^ tmpDWORD.byte3);
				CRCACC.byte2 = (byte)(CRCACC.byte1 ^ tmpDWORD.byte2);
				CRCACC.byte1 = (byte)(CRCACC.byte0 ^ tmpDWORD.byte1);
				// byte0 takes only the row's top byte, because nothing shifts into it.
				CRCACC.byte0 = (byte)tmpDWORD.byte0;
			}
		   
		}
		catch (Exception ex)
		{
			// Reached by out-of-range indices, a null buffer with a non-empty range, or a
			// character above 0xFF. The exception is logged and not rethrown. An exception always
			// occurs on a lookup before that iteration's assignments, so the returned accumulator
			// covers exactly the elements before the failing index.
			_log.ErrorException(ex.Message, ex);
		}
		finally
		{	
			// Always logs the END entry, including after a partial run that ended in the catch.
			_log.Debug("END: CALCC32");	
		}

	  // Returns the accumulator after the processed range. Because CRCACC is a copy, the caller's
	  // variable changes only if the result is assigned back.
	  return CRCACC;
	}
	/// <summary>
	/// Byte overload of the same loop. Every element is already in 0 to 255, so each index stays
	/// inside the table, and only range or null errors can stop it early. Splitting a buffer into
	/// consecutive ranges and chaining the returned accumulator gives the same result as one call:
	/// [0,4) then [4,10) equals [0,10), because each step depends only on the accumulator and the
	/// next byte.
	/// </summary>
	public DWORD CALCC32(DWORD CRCACC, byte[] bytBuffer, int intStart,int intEnd)
	{

		int iter;
		DWORD tmpDWORD;

		try
		{		
			// One START entry per call, regardless of how many bytes the range holds.
			_log.Debug("START: CALCC32");	
			// Covers indices from intStart up to, but not including, intEnd. An empty or reversed
			// range leaves the accumulator unchanged. An intEnd past bytBuffer.Length throws on
			// the first missing element, after the earlier bytes have been processed.
			for(iter = intStart; iter < intEnd;iter++)
			{
				// Both operands are bytes, so the index is always between 0 and 255. For example,
				// a low byte of 0x12 with input 0x34 selects row 0x26 (38), which is D2 0D 85 FD.
				tmpDWORD=(DWORD)CRC32TAB[CRCACC.byte3 ^ bytBuffer[iter]];
				// Same shift order as in UpdateCrc and the char overload: byte3 takes the old
				// byte2 before byte2 is overwritten, and so on up to byte0.
				CRCACC.byte3 = (byte)(CRCACC.byte2 ^ tmpDWORD.byte3);
				CRCACC.byte2 = (byte)(CRCACC.byte1 ^ tmpDWORD.byte2);
				CRCACC.byte1 = (byte)(CRCACC.byte0 ^ tmpDWORD.byte1);
				// The top byte becomes the row's byte0 alone, completing the one-byte shift toward
				// byte3.
				CRCACC.byte0 = (byte)tmpDWORD.byte0;
			}
		   
		}
		catch (Exception ex)
		{
			// A null buffer or out-of-range index is logged here and not rethrown. The caller gets
			// back the accumulator covering the bytes before the failing index, with no other sign
			// of the failure.
			_log.ErrorException(ex.Message, ex);
		}
		finally
		{	
			// Runs after both normal and failed runs, so each call leaves exactly one START and
			// one END entry.
			_log.Debug("END: CALCC32");	
		}

	  // The returned struct is the only result. Pass it as CRCACC to the next call to continue the
	  // same calculation over further data.
	  return CRCACC;
	}
//------------------------------------------------------------------
}

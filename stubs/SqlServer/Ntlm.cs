// Stands in for the Windows side of Integrated Security=SSPI: answers the client's NTLM NEGOTIATE
// (bare or inside SPNEGO) with an NTLM CHALLENGE; the client's AUTHENTICATE that follows is accepted.
using System;
using System.Collections.Generic;
using System.IO;
using System.Text;

namespace SqlServerStandIn
{
    static class Ntlm
    {
        static readonly byte[] NtlmOid = { 0x06, 0x0A, 0x2B, 0x06, 0x01, 0x04, 0x01, 0x82, 0x37, 0x02, 0x02, 0x0A };

        public static byte[] Challenge(byte[] token)
        {
            int at = IndexOf(token, Encoding.ASCII.GetBytes("NTLMSSP\0"));
            // A token without the NTLMSSP signature still gets a challenge, built as if the client
            // asked for no flags; Windows rejects such a token.
            uint asked = at >= 0 && token.Length >= at + 16 ? BitConverter.ToUInt32(token, at + 12) : 0;
            byte[] challenge = Message(asked);
            if (token.Length == 0 || token[0] != 0x60) return challenge;
            // SPNEGO NegTokenResp: accept-incomplete, mechanism NTLM, the challenge as response token.
            var seq = new List<byte>();
            seq.AddRange(new byte[] { 0xA0, 0x03, 0x0A, 0x01, 0x01 });
            seq.AddRange(Der(0xA1, NtlmOid));
            seq.AddRange(Der(0xA2, Der(0x04, challenge)));
            return Der(0xA1, Der(0x30, seq.ToArray()));
        }

        static byte[] Message(uint asked)
        {
            string host = Environment.MachineName.ToUpperInvariant();
            byte[] target = Encoding.Unicode.GetBytes(host);
            var info = new MemoryStream();
            void Av(int id, string v)
            {
                byte[] b = Encoding.Unicode.GetBytes(v);
                info.Write(BitConverter.GetBytes((ushort)id), 0, 2);
                info.Write(BitConverter.GetBytes((ushort)b.Length), 0, 2);
                info.Write(b, 0, b.Length);
            }
            Av(2, host); Av(1, host); Av(4, host.ToLowerInvariant()); Av(3, host.ToLowerInvariant()); Av(0, "");
            byte[] ti = info.ToArray();
            // Unicode, NTLM, always sign, target type server, target info, version; plus what the client asked of
            // request target, sign, seal, extended session security, 128-bit, key exchange and 56-bit.
            uint flags = 0x00000001 | 0x00000200 | 0x00008000 | 0x00020000 | 0x00800000 | 0x02000000
                         | (asked & (0x00000004 | 0x00000010 | 0x00000020 | 0x00080000 | 0x20000000 | 0x40000000 | 0x80000000));
            var m = new MemoryStream();
            void W(byte[] b) => m.Write(b, 0, b.Length);
            W(Encoding.ASCII.GetBytes("NTLMSSP\0"));
            W(BitConverter.GetBytes(2));
            W(BitConverter.GetBytes((ushort)target.Length)); W(BitConverter.GetBytes((ushort)target.Length)); W(BitConverter.GetBytes(56));
            W(BitConverter.GetBytes(flags));
            var nonce = new byte[8];
            new Random().NextBytes(nonce);
            W(nonce);
            W(new byte[8]);
            W(BitConverter.GetBytes((ushort)ti.Length)); W(BitConverter.GetBytes((ushort)ti.Length)); W(BitConverter.GetBytes(56 + target.Length));
            W(new byte[] { 6, 1, 0xB1, 0x1D, 0, 0, 0, 15 });
            W(target);
            W(ti);
            return m.ToArray();
        }

        static byte[] Der(byte tag, byte[] body)
        {
            var r = new List<byte> { tag };
            if (body.Length < 0x80) r.Add((byte)body.Length);
            else if (body.Length < 0x100) { r.Add(0x81); r.Add((byte)body.Length); }
            else { r.Add(0x82); r.Add((byte)(body.Length >> 8)); r.Add((byte)body.Length); }
            r.AddRange(body);
            return r.ToArray();
        }

        static int IndexOf(byte[] hay, byte[] needle)
        {
            for (int i = 0; i + needle.Length <= hay.Length; i++)
            {
                int j = 0;
                while (j < needle.Length && hay[i + j] == needle[j]) j++;
                if (j == needle.Length) return i;
            }
            return -1;
        }
    }
}

/*
 * Encrypts one file into another and decrypts a file back to text. Both use an AES key that
 * CreateAes derives identically on every call, so files differ only by IV. EncryptFile writes the
 * random IV that Aes.Create supplies ahead of the ciphertext, and DecryptFile reads those bytes
 * back as its IV before decrypting the rest. Both log any exception and return false instead of
 * throwing.
 */
using NLog;
using System;
using System.IO;
using System.Security.Cryptography;
using System.Text;
namespace SystemFrameworkCS {
    /// <summary>
    /// Encrypts the configuration files with AES and reads them back. An encrypted file is the
    /// 16-byte IV followed by the encrypted text.
    /// </summary>
    public class clsSecurity {
        private static Logger _log = LogManager.GetCurrentClassLogger();
        private static readonly byte[] _bytSalt = Encoding.ASCII.GetBytes("SystemFrameworkCS");

        private static Aes CreateAes() {
            Aes aes = Aes.Create();
            // PBKDF2 with 1000 iterations yields 32 bytes, a 256-bit key; both methods must derive
            // the same key, or decryption fails when the padding is removed.
            aes.Key = new Rfc2898DeriveBytes("EZCommand configuration", _bytSalt, 1000).GetBytes(32);
            return aes;
        }

        public bool EncryptFile(string strSourceFile, string strDestinationFile) {
            try {
                _log.Debug("START: EncryptFile");
                byte[] bytPlain = File.ReadAllBytes(strSourceFile);
                using (Aes aes = CreateAes())
                using (FileStream fstOut = new FileStream(strDestinationFile, FileMode.Create)) {
                    // The IV is written in the clear before the CryptoStream wraps the file
                    // stream. Disposing the CryptoStream writes the final padded block.
                    fstOut.Write(aes.IV, 0, aes.IV.Length);
                    using (CryptoStream cstOut = new CryptoStream(fstOut, aes.CreateEncryptor(), CryptoStreamMode.Write)) {
                        cstOut.Write(bytPlain, 0, bytPlain.Length);
                    }
                }
                return true;
            } catch (Exception ex) {
                _log.ErrorException(ex.Message, ex);
            } finally {
                _log.Debug("END: EncryptFile");
            }
            return false;
        }

        /// <summary>
        /// Gives the decrypted text of the file in srdText.
        /// </summary>
        public bool DecryptFile(string strFile, ref StringReader srdText) {
            try {
                _log.Debug("START: DecryptFile");
                using (Aes aes = CreateAes())
                using (FileStream fstIn = new FileStream(strFile, FileMode.Open, FileAccess.Read)) {
                    byte[] bytIV = new byte[aes.IV.Length];
                    // A file shorter than an IV returns false with nothing logged, and srdText is
                    // left as it was passed.
                    if (fstIn.Read(bytIV, 0, bytIV.Length) != bytIV.Length) return false;
                    aes.IV = bytIV;
                    using (CryptoStream cstIn = new CryptoStream(fstIn, aes.CreateDecryptor(), CryptoStreamMode.Read))
                    using (StreamReader srdIn = new StreamReader(cstIn)) {
                        // srdText is assigned only once the whole text has decrypted.
                        srdText = new StringReader(srdIn.ReadToEnd());
                    }
                }
                return true;
            } catch (Exception ex) {
                _log.ErrorException(ex.Message, ex);
            } finally {
                _log.Debug("END: DecryptFile");
            }
            return false;
        }
    }
}

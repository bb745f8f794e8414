/*
 * Computes SHA-1 digests as hex strings, either of a string's UTF-8 bytes or of a file's raw
 * bytes. The string version returns uppercase hex and the file version lowercase, so the two agree
 * only when compared without regard to case.
 */
using System;
using System.Security.Cryptography;
using System.Text;
using System.IO;

namespace Utilities
{
    public class SHA1Class
    {
        public SHA1Class()
        {
        }
        // SHA1
        public static string HashString(string str)
        {
            SHA1 sha1 = new SHA1CryptoServiceProvider();
            string hashed = String.Empty;

            // Encodificar .. Codificacion por defecto
            UTF8Encoding enc = new UTF8Encoding();

            // Hashear :
            byte[] hash = sha1.ComputeHash(enc.GetBytes(str));

            //pasar a string
            foreach (byte p in hash)
            {
                // Each byte becomes two uppercase hex digits (10 gives 0A), so the 20-byte digest
                // yields 40 characters.
                hashed += string.Format("{0,2:X2}", p);
            }
            return hashed;
        }

        public static string FileHashString(string path)
        {
            string hashed=string.Empty;
            try
            {
                using (var sr = new StreamReader(path))
                {
                // The reader's underlying stream is hashed directly, so the file's bytes are
                // digested as stored, with no text decoding.
                SHA1 sha1 = new SHA1CryptoServiceProvider();

                //calculate hash
                byte[] hash = sha1.ComputeHash(sr.BaseStream);

                 foreach (byte p in hash)
                {
                    hashed += String.Format("{0,2:X2}", p);
                }
                }
            }
            catch (Exception ex)
            {
                // On failure, such as a missing file, the message is logged and the empty string
                // is returned.
                ErrorHandler.WriteEventLog(ex.Message, System.Diagnostics.EventLogEntryType.Error);
            }

            return hashed.ToLower();
        }
    }
}

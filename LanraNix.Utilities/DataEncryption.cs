/*
 * Encrypts and decrypts strings with AES under a key hashed from the EncryptionKey app setting.
 * Encrypt writes the random IV ahead of the cipher text and Base64-encodes the result, and Decrypt
 * reads that same layout back, so both must run with the same setting.
 */
using System;
using System.Configuration;
using System.IO;
using System.Security.Cryptography;
using System.Text;

namespace LanraNix.Utilities
{
    /// <summary>
    /// The program stores taxpayer identification numbers encrypted (AES, a random IV before the
    /// cipher text, Base64); the key is the program's setting "EncryptionKey".
    /// </summary>
    public static class DataEncryption
    {
        /// <summary>
        /// SHA-256 of the setting's UTF-8 bytes always gives 32 bytes, an AES-256 key, whatever the
        /// length of the setting.
        /// </summary>
        static byte[] Key()
        {
            using (SHA256 sha = SHA256.Create())
                return sha.ComputeHash(Encoding.UTF8.GetBytes(ConfigurationManager.AppSettings["EncryptionKey"]));
        }

        public static string Encrypt(string text)
        {
            // Null or empty input returns "" with no cipher text, and Decrypt maps "" back to ""
            // the same way.
            if (string.IsNullOrEmpty(text)) return "";
            using (Aes aes = Aes.Create())
            {
                aes.Key = Key();
                using (MemoryStream output = new MemoryStream())
                {
                    output.Write(aes.IV, 0, aes.IV.Length);
                    using (CryptoStream crypto = new CryptoStream(output, aes.CreateEncryptor(), CryptoStreamMode.Write))
                    {
                        byte[] bytes = Encoding.UTF8.GetBytes(text);
                        crypto.Write(bytes, 0, bytes.Length);
                    }
                    return Convert.ToBase64String(output.ToArray());
                }
            }
        }

        public static string Decrypt(string text)
        {
            if (string.IsNullOrEmpty(text)) return "";
            byte[] data = Convert.FromBase64String(text);
            using (Aes aes = Aes.Create())
            {
                aes.Key = Key();
                // BlockSize is 128 bits, so the first 16 bytes are the IV and the remaining bytes
                // are the cipher text, matching what Encrypt wrote.
                byte[] iv = new byte[aes.BlockSize / 8];
                Array.Copy(data, iv, iv.Length);
                aes.IV = iv;
                using (ICryptoTransform decryptor = aes.CreateDecryptor())
                    return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(data, iv.Length, data.Length - iv.Length));
            }
        }
    }
}

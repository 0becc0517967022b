/*
 * Encrypts and decrypts strings, or objects serialized to JSON, with AES and a key taken from the
 * UTF-8 bytes of a string. Each encrypt or decrypt call builds a fresh AesManaged from the
 * settings stored by the constructor. Encrypt makes a new random IV per call and returns Base64 of
 * the ciphertext followed by the IV. Decrypt splits that layout back apart, so the two must stay
 * in step. The generic overloads wrap them with Json.NET.
 */
using Newtonsoft.Json;
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Security.Cryptography;
using System.Text;

namespace galnevex.Services.Encryption
{
    public class AESEncryption
    {
        private byte[] _key;
        private CipherMode _mode = CipherMode.CBC;
        private int _keySize = 256;
        private int _blockSize = 128;
        private PaddingMode _padding = PaddingMode.PKCS7;

        /// <summary>
        /// The UTF-8 byte length of keyString must be a key size AES accepts (16, 24 or 32 bytes);
        /// otherwise assigning Key in GetAesManaged throws, on the first Encrypt or Decrypt rather
        /// than here.
        /// </summary>
        public AESEncryption(string keyString, CipherMode mode = CipherMode.CBC, int keySize = 256, int blockSize = 128, PaddingMode padding = PaddingMode.PKCS7)
        {
            if (keyString == null || keyString.Length <= 0)
                throw new ArgumentNullException("keyString");

            this._key = System.Text.Encoding.UTF8.GetBytes(keyString);

            _mode = mode;
            _keySize = keySize;
            _blockSize = blockSize;
            _padding = padding;
        }

        private AesManaged GetAesManaged()
        {
            // Key is assigned after KeySize because setting KeySize discards any key already set.
            return new AesManaged()
            {
                Mode = _mode,
                KeySize = _keySize,
                BlockSize = _blockSize,
                Padding = _padding,
                Key = _key 
            };
        }

        public string Encrypt<T>(T source)
        {
            string json = JsonConvert.SerializeObject(source);
            return Encrypt(json);
        }

        public T Decrypt<T>(string source)
        {
            string json = Decrypt(source);            
            return JsonConvert.DeserializeObject<T>(json);
        }

        public string Encrypt(string plaintext)
        {
            byte[] encrypted;
            if (plaintext == null || plaintext.Length <= 0)
                throw new ArgumentNullException("plainText");

            // Create an AesManaged object
            // with the specified key and IV. 
            using (var aes = GetAesManaged())
            {
                // A new IV per message means encrypting the same text twice gives different
                // output.
                aes.GenerateIV();
                var iv = aes.IV;
                var encryptor = aes.CreateEncryptor(aes.Key, iv);

                // Create the streams used for encryption. 
                using (MemoryStream msEncrypt = new MemoryStream())
                {
                    using (CryptoStream csEncrypt = new CryptoStream(msEncrypt, encryptor, CryptoStreamMode.Write))
                    {
                        using (StreamWriter swEncrypt = new StreamWriter(csEncrypt))
                        {

                            //Write all data to the stream.
                            swEncrypt.Write(plaintext);
                        }
                    }

                    // The writer must be disposed first so CryptoStream flushes the final padded
                    // block; e.g. a 3-character ASCII text pads to 16 bytes, and with the 16-byte
                    // IV that makes 32 bytes, or 44 Base64 characters.
                    encrypted = msEncrypt.ToArray();
                    var list = new List<byte>(encrypted);
                    list.AddRange(iv);
                    return Convert.ToBase64String(list.ToArray());
                }
            }
        }

        public string Decrypt(string base64String)
        {
            if(string.IsNullOrWhiteSpace(base64String))
                throw new ArgumentNullException("base64String");


            var allBytes = Convert.FromBase64String(base64String);
            // The IV length is fixed at 16 bytes, which matches the default 128-bit block size;
            // the decoded input must hold at least 16 bytes or BlockCopy throws, and exactly 16
            // leaves no ciphertext, which DecryptStringFromBytesAes rejects.
            var iv = new byte[16];
            Buffer.BlockCopy(allBytes, allBytes.Length - 16, iv, 0, 16);
            allBytes = allBytes.Take(allBytes.Length - 16).ToArray();        
            return DecryptStringFromBytesAes(allBytes, iv);
        }

        private string DecryptStringFromBytesAes(byte[] cipherText, byte[] iv)
        {
            if (cipherText == null || cipherText.Length <= 0)
                throw new ArgumentNullException("cipherText");
            if (iv == null || iv.Length <= 0)
                throw new ArgumentNullException("iv");          

            // Declare the string used to hold
            // the decrypted text.
            string plaintext = null;

            // Create an AesManaged object
            // with the specified key and IV.
            using (var aesAlg = GetAesManaged())
            {
                // The IV comes from the message rather than from GenerateIV, so it must be the one
                // used when encrypting; with a wrong key the padding check usually fails and
                // ReadToEnd throws a CryptographicException.
                aesAlg.IV = iv;
                // Create a decrytor to perform the stream transform.
                var decryptor = aesAlg.CreateDecryptor(aesAlg.Key, aesAlg.IV);

                // Create the streams used for decryption.
                using (MemoryStream msDecrypt = new MemoryStream(cipherText))
                {
                    using (CryptoStream csDecrypt = new CryptoStream(msDecrypt, decryptor, CryptoStreamMode.Read))
                    {
                        using (StreamReader srDecrypt = new StreamReader(csDecrypt))
                        {

                            // Read the decrypted bytes from the decrypting stream
                            // and place them in a string.
                            plaintext = srDecrypt.ReadToEnd();
                        }
                    }
                }
            }

            return plaintext;
        }
    }
}

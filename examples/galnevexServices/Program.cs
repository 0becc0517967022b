using System;
using galnevex.Services.Blazor;
using galnevex.Services.Encryption;

// The caller's part: encrypt a value with a 32-character key, read it back, and build the
// news viewer's URL for an application.
class Program
{
    static void Main(string[] args)
    {
        var key = args.Length > 0 ? args[0] : "0123456789abcdef0123456789abcdef";
        var aes = new AESEncryption(key);
        var cifrado = aes.Encrypt("idUtilizador=42");
        Console.WriteLine("Cifrado:   " + cifrado);
        Console.WriteLine("Decifrado: " + aes.Decrypt(cifrado));
        Console.WriteLine("Visualizador: " + BlazorUrlManager.BuildUrlNoticiasVisualizador("http://127.0.0.1:5000", 3));
    }
}

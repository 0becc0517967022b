/*
 * Checks the services library. AES encryption must round-trip text, and objects carried as JSON,
 * and must refuse bad keys and empty text. The news and manuals URLs must carry a tk query value
 * holding Base64 JSON. Merging parameters into a Uri's query must add or overwrite them, and date
 * text must parse or give nothing. Each test builds its own objects, so no state is shared.
 */
using System;
using System.Collections.Generic;
using System.Text;
using System.Web;
using galnevex.Services.Blazor;
using galnevex.Services.Encryption;
using galnevex.Services.Extensions;
using galnevex.Services.Models;
using Xunit;

public class AESEncryptionTests
{
    /// <summary>
    /// Thirty-two characters; both encryptors in a test are built from this same string, so one can
    /// decrypt what the other encrypted.
    /// </summary>
    private const string Key = "0123456789abcdef0123456789abcdef";

    [Fact]
    public void TextComesBackAndEachEncryptionDiffers()
    {
        var aes = new AESEncryption(Key);
        var a = aes.Encrypt("Olá, mundo");
        var b = aes.Encrypt("Olá, mundo");
        // Encrypting the same text twice must give different results, so Encrypt cannot be a fixed
        // function of key and text.
        Assert.NotEqual(a, b);
        Assert.Equal("Olá, mundo", aes.Decrypt(a));
        // A fresh instance can decrypt b, so decryption depends only on the key string and not on
        // state kept by the instance that encrypted.
        Assert.Equal("Olá, mundo", new AESEncryption(Key).Decrypt(b));
    }

    [Fact]
    public void ObjectComesBackThroughJson()
    {
        var aes = new AESEncryption(Key);
        var back = aes.Decrypt<AlunoModel>(aes.Encrypt(new AlunoModel { IdAluno = 7, Nome = "Ana", Turma = "A" }));
        Assert.Equal(7, back.IdAluno);
        Assert.Equal("Ana", back.Nome);
        Assert.Equal("A", back.Turma);
    }

    [Fact]
    public void BadKeysAndEmptyTextAreRefused()
    {
        Assert.Throws<ArgumentNullException>(() => new AESEncryption(""));
        // For the five-character key either the constructor or Encrypt may throw; ThrowsAny
        // accepts any exception type.
        Assert.ThrowsAny<Exception>(() => new AESEncryption("curta").Encrypt("x"));
        Assert.Throws<ArgumentNullException>(() => new AESEncryption(Key).Encrypt(""));
        // The IV is random, so now and then a wrong key still meets valid padding: it must never give the text back.
        string lido = null;
        // A decryption that throws leaves lido null, which also satisfies the check below.
        try { lido = new AESEncryption("fedcba9876543210fedcba9876543210").Decrypt(new AESEncryption(Key).Encrypt("segredo")); } catch (Exception) { }
        Assert.NotEqual("segredo", lido);
    }
}

public class UrlTests
{
    private static string Token(string url)
    {
        // The tk value is read from the query, URL-decoded, Base64-decoded and read as UTF-8,
        // giving the JSON that the tests compare as exact text.
        var tk = HttpUtility.ParseQueryString(new Uri(url).Query)["tk"];
        return Encoding.UTF8.GetString(Convert.FromBase64String(HttpUtility.UrlDecode(tk)));
    }

    [Fact]
    public void ViewerUrlCarriesTheAppInItsToken()
    {
        var url = BlazorUrlManager.BuildUrlNoticiasVisualizador("http://127.0.0.1:5000/", 3);
        Assert.StartsWith("http://127.0.0.1:5000/visualizador?tk=", url);
        Assert.Equal("{\"aplicacao\":3}", Token(url));
    }

    [Fact]
    public void DefaultHostsWhenNoUrlIsGiven()
    {
        // With no address the default host is used, and the app id 4 goes into the path rather
        // than into a token.
        Assert.Equal("https://noticias.example/temnovidades/4", BlazorUrlManager.BuildUrlNoticiasVerifica(null, 4));
        // A one-space address counts as no address, so the default manuals host is used.
        var manual = BlazorUrlManager.BuildUrlManuaisAjuda(" ", 2, new List<string> { "Aluno" });
        Assert.StartsWith("https://manuais.example/pesquisa?tk=", manual);
        Assert.Equal("{\"aplicacao\":2,\"restricoesPublicoAlvo\":[\"Aluno\"]}", Token(manual));
    }

    [Fact]
    public void ParametersAreAddedOrOverwrittenNotRepeated()
    {
        var uri = new Uri("http://h/p?a=1&b=2").AddOrUpdateParameters(new Dictionary<string, string> { { "b", "3" }, { "c", "4" } });
        var q = HttpUtility.ParseQueryString(uri.Query);
        // The key order stays a, b, c: b is overwritten in place, c is appended, and b never
        // appears twice.
        Assert.Equal(new[] { "a", "b", "c" }, q.AllKeys);
        Assert.Equal("1", q["a"]);
        Assert.Equal("3", q["b"]);
        Assert.Equal("4", q["c"]);
    }
}

public class DateTests
{
    [Fact]
    public void ParsesTheGivenFormatOrGivesNothing()
    {
        Assert.Equal(new DateTime(2024, 3, 5, 14, 30, 0), "2024-03-05T14-30".ToDateAndTime());
        Assert.Equal(new DateTime(2024, 3, 5), "05/03/2024".ToDateAndTime("dd/MM/yyyy"));
        // Text not in the default pattern, here with a space and colons instead of T and a dash,
        // gives DateTime.MinValue rather than throwing.
        Assert.Equal(DateTime.MinValue, "2024-03-05 14:30".ToDateAndTime());
        Assert.Null("".ToDateAndTimeNullable());
    }
}

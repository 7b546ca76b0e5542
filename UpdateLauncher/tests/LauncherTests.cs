/*
 * Builds the single encoded argument the launcher expects, starts the built launcher under mono,
 * and checks that it exits non-zero with a specific InvalidOperationException message on standard
 * error. Encode packs an argument list into that argument. Update supplies a nine-item list and
 * writes the package file it names. AssertFails runs Launch and checks the exit code and error
 * text.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.IO.Compression;
using Xunit;

/// <summary>
/// Runs the built launcher as the update controller starts it: one base64 argument holding a
/// flag byte (1 when gzip-compressed) and the argument list as BinaryWriter writes it.
/// </summary>
public class LauncherTests
{
    static readonly string Folder = AppDomain.CurrentDomain.BaseDirectory;
    /// <summary>
    /// Shared by all tests, and rewritten by every Update call that uses the default package.
    /// </summary>
    static readonly string Package = Path.Combine(Folder, "update.pkg");

    static string Encode(bool compressed, params string[] args)
    {
        var list = new MemoryStream();
        using (var writer = new BinaryWriter(list))
        {
            // The count comes first as a four-byte integer, followed by each string with its
            // length prefix, so a reader knows how many strings to read.
            writer.Write(args.Length);
            foreach (var arg in args) writer.Write(arg);
        }
        var data = new MemoryStream();
        // The flag byte is written before any gzip data, so it always stays uncompressed.
        data.WriteByte((byte)(compressed ? 1 : 0));
        // The gzip stream leaves data open, and disposing it writes the remaining compressed bytes
        // before ToArray reads them.
        if (compressed)
            using (var gz = new GZipStream(data, CompressionMode.Compress, true)) gz.Write(list.ToArray(), 0, list.ToArray().Length);
        else
            data.Write(list.ToArray(), 0, list.ToArray().Length);
        return Convert.ToBase64String(data.ToArray());
    }

    static string[] Update(string launcher = "UpdateLauncher.exe", string package = null, string signature = null)
    {
        File.WriteAllText(Package, "update package");
        // Index 4, the fifth item, is the one the empty-company case clears.
        return new[] { launcher, "session-1", package ?? Package, signature ?? Convert.ToBase64String(new byte[128]),
                       "Company", "CAM", "updates", "example.com", "/cam/updates" };
    }

    /// <summary>Runs the launcher and returns its exit code and what it wrote to standard error.</summary>
    static Tuple<int, string> Launch(params string[] commandLine)
    {
        var start = new ProcessStartInfo("mono", "\"" + Path.Combine(Folder, "UpdateLauncher.exe") + "\" " + string.Join(" ", commandLine))
        {
            UseShellExecute = false,
            RedirectStandardError = true,
            RedirectStandardOutput = true,
        };
        using (var process = Process.Start(start))
        {
            // Standard error is read to the end before waiting, so a full pipe cannot stall the
            // launcher.
            var error = process.StandardError.ReadToEnd();
            process.WaitForExit();
            return Tuple.Create(process.ExitCode, error);
        }
    }

    static void AssertFails(string message, params string[] commandLine)
    {
        var result = Launch(commandLine);
        Assert.NotEqual(0, result.Item1);
        Assert.Contains("System.InvalidOperationException: " + message, result.Item2);
    }

    [Fact]
    public void CompressedArgumentsReachThePackageSignatureCheck()
    {
        AssertFails("Update package validation failed.", Encode(true, Update()));
    }

    [Fact]
    public void PlainArgumentsReachThePackageSignatureCheck()
    {
        AssertFails("Update package validation failed.", Encode(false, Update()));
    }

    [Fact]
    public void EachErrorPathEndsWithItsMessage()
    {
        AssertFails("Invalid parameters.");
        // Two encoded arguments are rejected, as is a list of only two items.
        AssertFails("Invalid parameters.", Encode(false, Update()), Encode(false, Update()));
        AssertFails("Invalid parameters.", Encode(true, "UpdateLauncher.exe", "session-1"));
        var emptyCompany = Update();
        emptyCompany[4] = "";
        AssertFails("Invalid parameters.", Encode(false, emptyCompany));
        AssertFails("Missing launcher.", Encode(false, Update(launcher: "NoSuchUpdater.exe")));
        AssertFails("Missing update package.", Encode(false, Update(package: Path.Combine(Folder, "missing.pkg"))));
    }
}

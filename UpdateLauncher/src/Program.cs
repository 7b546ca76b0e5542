using System;
using System.IO;
using System.Reflection;
using System.Security.Cryptography;
using System.Text;
using System.Diagnostics;
using System.Linq;
using System.IO.Compression;
using System.Runtime.InteropServices;

internal sealed class Program
{
	[DllImport("mscoree.dll", CharSet = CharSet.Unicode)]
	[return: MarshalAs(UnmanagedType.U1)]
	private static extern bool StrongNameSignatureVerificationEx(string wszFilePath, [MarshalAs(UnmanagedType.U1)] bool fForceVerification, [MarshalAs(UnmanagedType.U1)] ref bool pfWasVerified);

	/// <summary>
	/// Compares the specified name to the interntal update engine name.
	/// </summary>
	/// <param name="name">The name to compare.</param>
	/// <returns>true if the names match; otherwise false.</returns>
	private static bool validateUpdaterName(AssemblyName name)
	{
		// check for update engine name
		if (name.Name != "Kjs.AppLife.Update.Engine.UI")
		{
			return false;
		}

		// validate public key token
		var publicKey = name.GetPublicKey();

		// check for no key
		if (publicKey == null)
		{
			return false;
		}

		// check for length
		if (publicKey.Length != 160)
		{
			return false;
		}

		// check for key data
		if (publicKey[0] == 0x00 &&
			publicKey[1] == 0x24 &&
			publicKey[2] == 0x00 &&
			publicKey[3] == 0x00 &&
			publicKey[4] == 0x04 &&
			publicKey[5] == 0x80 &&
			publicKey[6] == 0x00 &&
			publicKey[7] == 0x00 &&
			publicKey[8] == 0x94 &&
			publicKey[9] == 0x00 &&
			publicKey[10] == 0x00 &&
			publicKey[11] == 0x00 &&
			publicKey[12] == 0x06 &&
			publicKey[13] == 0x02 &&
			publicKey[14] == 0x00 &&
			publicKey[15] == 0x00 &&
			publicKey[16] == 0x00 &&
			publicKey[17] == 0x24 &&
			publicKey[18] == 0x00 &&
			publicKey[19] == 0x00 &&
			publicKey[20] == 0x52 &&
			publicKey[21] == 0x53 &&
			publicKey[22] == 0x41 &&
			publicKey[23] == 0x31 &&
			publicKey[24] == 0x00 &&
			publicKey[25] == 0x04 &&
			publicKey[26] == 0x00 &&
			publicKey[27] == 0x00 &&
			publicKey[28] == 0x01 &&
			publicKey[29] == 0x00 &&
			publicKey[30] == 0x01 &&
			publicKey[31] == 0x00 &&
			publicKey[32] == 0x93 &&
			publicKey[33] == 0x67 &&
			publicKey[34] == 0x96 &&
			publicKey[35] == 0x91 &&
			publicKey[36] == 0xA4 &&
			publicKey[37] == 0xD8 &&
			publicKey[38] == 0xDF &&
			publicKey[39] == 0xEB &&
			publicKey[40] == 0xD4 &&
			publicKey[41] == 0x79 &&
			publicKey[42] == 0x76 &&
			publicKey[43] == 0xFF &&
			publicKey[44] == 0x50 &&
			publicKey[45] == 0x9C &&
			publicKey[46] == 0xA1 &&
			publicKey[47] == 0x8D &&
			publicKey[48] == 0xE0 &&
			publicKey[49] == 0x9B &&
			publicKey[50] == 0x22 &&
			publicKey[51] == 0x60 &&
			publicKey[52] == 0xC0 &&
			publicKey[53] == 0x2C &&
			publicKey[54] == 0x3C &&
			publicKey[55] == 0x35 &&
			publicKey[56] == 0x77 &&
			publicKey[57] == 0x3E &&
			publicKey[58] == 0xA4 &&
			publicKey[59] == 0x8D &&
			publicKey[60] == 0xC4 &&
			publicKey[61] == 0x89 &&
			publicKey[62] == 0xF6 &&
			publicKey[63] == 0x6F &&
			publicKey[64] == 0xF3 &&
			publicKey[65] == 0xFF &&
			publicKey[66] == 0xC2 &&
			publicKey[67] == 0x67 &&
			publicKey[68] == 0x92 &&
			publicKey[69] == 0x54 &&
			publicKey[70] == 0x97 &&
			publicKey[71] == 0x8C &&
			publicKey[72] == 0xEC &&
			publicKey[73] == 0xC3 &&
			publicKey[74] == 0x78 &&
			publicKey[75] == 0xE3 &&
			publicKey[76] == 0xA7 &&
			publicKey[77] == 0x9D &&
			publicKey[78] == 0x3E &&
			publicKey[79] == 0xAA &&
			publicKey[80] == 0x0B &&
			publicKey[81] == 0xA2 &&
			publicKey[82] == 0x44 &&
			publicKey[83] == 0x18 &&
			publicKey[84] == 0xAB &&
			publicKey[85] == 0x5B &&
			publicKey[86] == 0x18 &&
			publicKey[87] == 0xCF &&
			publicKey[88] == 0x0C &&
			publicKey[89] == 0x25 &&
			publicKey[90] == 0x62 &&
			publicKey[91] == 0x28 &&
			publicKey[92] == 0x75 &&
			publicKey[93] == 0x47 &&
			publicKey[94] == 0x3F &&
			publicKey[95] == 0x19 &&
			publicKey[96] == 0x7B &&
			publicKey[97] == 0x64 &&
			publicKey[98] == 0x03 &&
			publicKey[99] == 0x44 &&
			publicKey[100] == 0x8A &&
			publicKey[101] == 0x37 &&
			publicKey[102] == 0x1C &&
			publicKey[103] == 0x28 &&
			publicKey[104] == 0xC4 &&
			publicKey[105] == 0xAA &&
			publicKey[106] == 0x6A &&
			publicKey[107] == 0x52 &&
			publicKey[108] == 0x47 &&
			publicKey[109] == 0xB5 &&
			publicKey[110] == 0x90 &&
			publicKey[111] == 0x92 &&
			publicKey[112] == 0x1F &&
			publicKey[113] == 0xB2 &&
			publicKey[114] == 0x79 &&
			publicKey[115] == 0xFE &&
			publicKey[116] == 0x78 &&
			publicKey[117] == 0x42 &&
			publicKey[118] == 0x32 &&
			publicKey[119] == 0xAE &&
			publicKey[120] == 0x26 &&
			publicKey[121] == 0xB4 &&
			publicKey[122] == 0xBC &&
			publicKey[123] == 0xE8 &&
			publicKey[124] == 0x64 &&
			publicKey[125] == 0x41 &&
			publicKey[126] == 0x99 &&
			publicKey[127] == 0xF8 &&
			publicKey[128] == 0xDA &&
			publicKey[129] == 0x13 &&
			publicKey[130] == 0xFE &&
			publicKey[131] == 0x0A &&
			publicKey[132] == 0x6A &&
			publicKey[133] == 0xCA &&
			publicKey[134] == 0xCA &&
			publicKey[135] == 0xDC &&
			publicKey[136] == 0x9C &&
			publicKey[137] == 0xC1 &&
			publicKey[138] == 0x3E &&
			publicKey[139] == 0x83 &&
			publicKey[140] == 0xF8 &&
			publicKey[141] == 0x06 &&
			publicKey[142] == 0x78 &&
			publicKey[143] == 0xC0 &&
			publicKey[144] == 0xB0 &&
			publicKey[145] == 0x8E &&
			publicKey[146] == 0x1F &&
			publicKey[147] == 0xC6 &&
			publicKey[148] == 0x00 &&
			publicKey[149] == 0xB1 &&
			publicKey[150] == 0x85 &&
			publicKey[151] == 0x8B &&
			publicKey[152] == 0x6D &&
			publicKey[153] == 0xE7 &&
			publicKey[154] == 0xE9 &&
			publicKey[155] == 0x46 &&
			publicKey[156] == 0xF5 &&
			publicKey[157] == 0x11 &&
			publicKey[158] == 0xD4 &&
			publicKey[159] == 0xBC)
		{
			return true;
		}
		else
		{
			return false;
		}
	}

	/// <summary>
	/// Validates the specifed update file.
	/// </summary>
	/// <param name="fileName">The full path to the update file.</param>
	/// <param name="signatureText">The base-64 encoded signature of the update file.</param>
	/// <param name="hash">The hash of the update file.</param>
	/// <returns>true if the file has been validated; otherwise false.</returns>
	private static bool validateUpdateFile(string fileName, string signatureText, out byte[] hash)
	{
		try
		{
			using (var rsa = new RSACryptoServiceProvider())
			{
				// import the key
				rsa.FromXmlString("<RSAKeyValue><Modulus>nJfVjp0ZeSSu6Lqqcu5Q8/BI/+N5bWkp1z0wqk5f77SiBPXSKkhvZmym+f90NVurtG/SVmbA7sWOevld55Xu8WfnKmzWvQxv7zYG51Nup99hlGrgT+KInE1cFHoNgUGvzsTeLtvUuJX0caPcRIEku96svl2inhL7SaiV7vZzHG8=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>");

				// decode the signature
				var signature = Convert.FromBase64String(signatureText);

				// open the file
				using (var f = File.Open(fileName, FileMode.Open, FileAccess.Read, FileShare.Read))
				{
					// compute the hash
					using (var sha1 = new SHA1CryptoServiceProvider())
					{
						hash = sha1.ComputeHash(f);
					}
				}

				// verify the signature
				return rsa.VerifyHash(hash, CryptoConfig.MapNameToOID("SHA1"), signature);
			}
		}
		catch (FileLoadException)
		{
			hash = null;
			return false;
		}
	}

	/// <summary>
	/// Encodes an argument list into a string that can be passed to CreateProcess.
	/// </summary>
	/// <returns>A quoted string that can be safely passed to CreateProcess.</returns>
	private static string processArguments(string[] args)
	{
		if (args != null && args.Length > 0)
		{
			var res = new StringBuilder();
			for (var i = 0; i < args.Length; i++)
			{
				if (i > 0)
				{
					res.Append(' ');
				}

				// strings with spaces or tabs get quoted, unless they are already quoted
				// (strings with a length of 1 are not tested)
				if ((args[i].Length > 1 && args[i].IndexOfAny(new char[] { ' ', '\t' }) >= 0) &&
					!(args[i][0] == '"' && args[i][args[i].Length - 1] == '"'))
				{
					// embedded double quotes must be escaped
					res.Append('"');
					res.Append(args[i].Replace("\"", "\"\""));
					res.Append('"');
				}
				else
				{
					res.Append(args[i]);
				}
			}
			return res.ToString();
		}
		return string.Empty;
	}

	/// <summary>
	/// Extracts an potentially compressed argument array from a single string.
	/// </summary>
	private static string[] restoreArguments(string[] args)
	{
		if (args.Length != 1)
		{
			throw new InvalidOperationException("Invalid parameters.");
		}
		var data = Convert.FromBase64String(args[0]);
		using (var m = new MemoryStream(data))
		{
			var compressed = m.ReadByte() == 1;
			byte[] argBytes;

			if (compressed)
			{
				// extract the arguments
				using (var ms = new MemoryStream())
				{
					using (var gz = new GZipStream(m, CompressionMode.Decompress))
					{
						int count;
						var b = new byte[4096];
						while ((count = gz.Read(b, 0, b.Length)) != 0)
						{
							ms.Write(b, 0, count);
						}
					}

					argBytes = ms.ToArray();
				}
			}
			else
			{
				argBytes = new byte[m.Length - 1];
				m.Read(argBytes, 0, argBytes.Length);
			}

			// read the arguments
			using (var ms = new MemoryStream(argBytes))
			using (var br = new BinaryReader(ms))
			{
				// create the array
				var res = new string[br.ReadInt32()];

				// add each arg
				for (int i = 0; i < res.Length; i++)
				{
					res[i] = br.ReadString();
				}

				return res;
			}
		}
	}

	/// <summary>
	/// The main program entry-point.
	/// </summary>
	/// <param name="args">The arguments to the program.</param>
	/// <returns>The exit-code from the launcher.</returns>
	private static int Main(string[] args)
	{
		// re-create the update args array
		args = restoreArguments(args);

		// check parameters
		if (args.Length != 9)
		{
			throw new InvalidOperationException("Invalid parameters.");
		}
		foreach (var i in args)
		{
			if (string.IsNullOrEmpty(i))
			{
				throw new InvalidOperationException("Invalid parameters.");
			}
		}

		// get update path
		var p = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location);

		// get parameters
		var updaterLauncher = args[0];
		var sessionId = args[1];
		var updateFile = args[2];
		var updateSignature = args[3];
		var company = args[4];
		var application = args[5];
		var updateServerName = args[6];
		var updateServerDomain = args[7];
		var updateServerPath = args[8];

		// check input file names
		var updater = Path.Combine(p, updaterLauncher);
		if (!File.Exists(updater))
		{
			throw new InvalidOperationException("Missing launcher.");
		}
		if (!File.Exists(updateFile))
		{
			throw new InvalidOperationException("Missing update package.");
		}

		// validate package
		byte[] hash;
		if (!validateUpdateFile(updateFile, updateSignature, out hash))
		{
			throw new InvalidOperationException("Update package validation failed.");
		}

		// open updater executable
		using (var uf = File.Open(updater, FileMode.Open, FileAccess.Read, FileShare.Read))
		{
			// read file into memory
			var i = new byte[uf.Length];
			uf.Read(i, 0, i.Length);

			// reference as assembly
			var updaterAssembly = Assembly.Load(i);

			// validate updater name
			if (!validateUpdaterName(updaterAssembly.GetName()))
			{
				throw new InvalidOperationException("Invalid updater specified.");
			}

			// verify the strong-name signature of the updater file
			var verified = false;
			if (!StrongNameSignatureVerificationEx(updater, true, ref verified) || !verified)
			{
				throw new InvalidOperationException("Invalid updater specified.");
			}

			// set-up process
			var si = new ProcessStartInfo(updater);

			// build argument list
			si.Arguments = processArguments(new string[] 
			{
				// mark as elevated
				"UAC",

				// parameter list
				sessionId,
				updateFile,
				Convert.ToBase64String(hash),
				company,
				application,
				updateServerName,
				updateServerDomain,
				updateServerPath,

				// pass the name of the current updater in case the updater we're about to launch is incompatible
				Path.GetFileName(Assembly.GetExecutingAssembly().Location)
			});

			// don't open a new window
			si.UseShellExecute = false;

			// start the updater
			var proc = Process.Start(si);

			// wait for completion
			proc.WaitForExit();

			// return the exit-code
			return proc.ExitCode;
		}
	}
}

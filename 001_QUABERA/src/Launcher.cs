/*
 * Main picks the QUABERA executable that matches the running process's pointer size, starts it
 * from the current directory, and shows an information box if that file is absent. The update
 * helpers form a chain: IsUpdate downloads the info text file into the current directory,
 * LoadVersion reads the server version from it, and the result is compared with LSysVer. IsUpdate
 * sets the shared CurrentDir before LoadVersion builds its file path from it.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Text;
using Microsoft.VisualBasic;
using System.Windows.Forms;
using System.Diagnostics;

namespace QUABERA
{

	static class Launcher
	{
		/// <summary>起動アプリのビット</summary>
		enum Bit
		{
			/// <summary>x86</summary>
			x86,
			/// <summary>x64</summary>
			x64
		}

		/// <summary>
		/// 更新情報が書かれているサーバURL
		/// </summary>
		private const string SERVER_URL = "http://updates.example/update_info/quabera/";
		/// <summary>
		/// サーバに保存しているinfo.txtのファイル名
		/// </summary>
		private const string INFO_TXT_NAME = "info.txt";
		/// <summary>
		/// ダウンロードするアプリファイル名
		/// </summary>
		private const string DOWNLOAD_FILE_NAME = "quabera_update.zip";
		/// <summary>
		/// ローカルファイルのバージョン
		/// </summary>
		private static Version LSysVer;
		/// <summary>
		/// サーバ上にあるファイルのバージョン
		/// </summary>
		private static Version SSysVer;
		/// <summary>
		/// カレントディレクトリ
		/// </summary>
		private static string CurrentDir = string.Empty;
		/// <summary>
		/// txtファイルの内容保存用
		/// </summary>
		private static List<string> TXTList = new List<string>();
		/// <summary>起動アプリのビット設定</summary>
		private static Bit AppBit = Bit.x86;

		[STAThread]
		public static void Main()
		{

			string exePath;
			// IntPtr.Size is 4 in a 32-bit process and 8 in a 64-bit one, so a 64-bit process gets
			// <current dir>\QUABERA.x64.exe; any other size falls back to the x86 build.
			switch (IntPtr.Size)
			{
				case 4:
					AppBit = Bit.x86;
					exePath = Environment.CurrentDirectory + Path.DirectorySeparatorChar + "QUABERA" + ".x86" + ".exe";
					break;
				case 8:
					AppBit = Bit.x64;
					exePath = Environment.CurrentDirectory + Path.DirectorySeparatorChar + "QUABERA" + ".x64" + ".exe";
					break;
				default:
					AppBit = Bit.x86;
					exePath = Environment.CurrentDirectory + Path.DirectorySeparatorChar + "QUABERA" + ".x86" + ".exe";
					break;
			}


			// The path comes from Environment.CurrentDirectory, not the launcher's own folder, so
			// a different working directory leads to the message instead.
			if (File.Exists(exePath))
				Process.Start(exePath);
			else
			{
				MessageBox.Show("[PM_HIP]は正しくインストールされていないため、起動できません。", "PM_HIP", MessageBoxButtons.OK, MessageBoxIcon.Information);
			}
		}
		/// <summary>
		/// サーバに保存しているアプリのバージョンを調べる
		/// </summary>
		/// <param name="pSysVer">ローカルファイルのバージョン</param>
		/// <returns>ダウンロードするならTrueしないならFalse</returns>
		private static bool IsUpdate(Version pSysVer)
		{
			bool b = false;
			CurrentDir = Directory.GetCurrentDirectory();

			// The download allows 60000 ms and overwrites any existing local copy; any exception
			// is treated as "no update".
			try
			{
				//ここでサーバに上げてある更新情報が書かれたファイルの取得
				My.MyProject.Computer.Network.DownloadFile(SERVER_URL + INFO_TXT_NAME,
													CurrentDir + "\\" + INFO_TXT_NAME, "", "", true, 60000, true);

			}
			catch (Exception)
			{
				return b;
			}

			SSysVer = LoadVersion();

			//比較
			if (SSysVer.CompareTo(LSysVer) > 0)
			{
				b = true;
			}

			return b;
		}
		/// <summary>
		/// txtファイルからバージョンを読む。2行目以降はTXTListに保存
		/// </summary>
		/// <returns>txtファイルからのバージョン情報。読めなかった場合は0.0.0.0</returns>
		private static Version LoadVersion()
		{
			Version lVersion = new Version("0.0.0.0");
			bool firstLine = true;

			StreamReader sr = new StreamReader(CurrentDir + "\\" + INFO_TXT_NAME, Encoding.Default);
			while (sr.Peek() >= 0)
			{
				string st = sr.ReadLine();
				if (firstLine)
				{
					lVersion = new Version(st);
					firstLine = false;
				}
				else
				{
					// TXTList is static and is not cleared here, so repeated calls append lines
					// again.
					TXTList.Add(st);
				}
			}
			sr.Close();

			return lVersion;
		}
		/// <summary>
		/// 指定ファイルのバージョンを取る
		/// </summary>
		/// <param name="pPath">ファイルパス</param>
		/// <returns>ファイルのバージョン。取れなかった場合は0.0.0.0</returns>
		private static Version getFileVersion(string pPath)
		{
			Version version = new Version("0.0.0.0");
			if (File.Exists(pPath))
			{
				FileVersionInfo iVerInfo = FileVersionInfo.GetVersionInfo(pPath);
				version = new Version(iVerInfo.FileVersion);
			}
			return version;
		}
	}
}

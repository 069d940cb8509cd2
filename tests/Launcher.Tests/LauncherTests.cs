/*
 * These tests run the launcher's entry point by reflection, with a fresh temporary folder as the
 * current directory. A WinForms timer meanwhile closes each message-box form and records its text.
 * An empty folder must produce exactly one not-installed message. A folder holding an executable
 * script under the program's name must produce no message and lead to the script running.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Xunit;

namespace QUABERA.Launcher.Tests
{
	public class LauncherTests
	{
		/// <summary>
		/// Main may be public or non-public, so both binding flags are given.
		/// </summary>
		static readonly MethodInfo LauncherMain =
			Type.GetType("QUABERA.Launcher, QUABERA").GetMethod("Main", BindingFlags.Static | BindingFlags.Public | BindingFlags.NonPublic);

		/// <summary>Runs the launcher in folder, closing every message box it shows; returns their texts.</summary>
		static List<string> RunIn(string folder)
		{
			var texts = new List<string>();
			var timer = new System.Windows.Forms.Timer { Interval = 50 };
			timer.Tick += (s, e) =>
			{
				foreach (Form f in Application.OpenForms.Cast<Form>().ToList())
				{
					if (f.GetType().Name != "MessageBoxForm") continue;
					// The text comes from the form's private field msgbox_text.
					texts.Add((string)f.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(f));
					f.DialogResult = DialogResult.OK;
				}
			};
			var before = Environment.CurrentDirectory;
			Environment.CurrentDirectory = folder;
			timer.Start();
			try { LauncherMain.Invoke(null, null); }
			finally { timer.Stop(); Environment.CurrentDirectory = before; }
			return texts;
		}

		static string NewFolder()
		{
			var dir = Path.Combine(Path.GetTempPath(), "launcher-" + Guid.NewGuid().ToString("N"));
			Directory.CreateDirectory(dir);
			return dir;
		}

		[Fact]
		public void ShowsNotInstalledWithoutTheProgram()
		{
			var texts = RunIn(NewFolder());
			Assert.Equal(new[] { "[PM_HIP]は正しくインストールされていないため、起動できません。" }, texts);
		}

		[Fact]
		public void StartsTheProgramBesideIt()
		{
			// A script under the program's name records that it was started.
			var dir = NewFolder();
			var exe = Path.Combine(dir, "QUABERA.x64.exe");
			File.WriteAllText(exe, "#!/bin/sh\ntouch \"$(dirname \"$0\")/started\"\n");
			// The mode change lets the shebang script run as a process on Unix.
			System.Diagnostics.Process.Start("chmod", "+x \"" + exe + "\"").WaitForExit();
			Assert.Empty(RunIn(dir));
			// The script starts asynchronously, so the marker file is polled for up to 20 seconds.
			var deadline = DateTime.Now.AddSeconds(20);
			while (!File.Exists(Path.Combine(dir, "started")) && DateTime.Now < deadline) Thread.Sleep(100);
			Assert.True(File.Exists(Path.Combine(dir, "started")));
		}
	}
}

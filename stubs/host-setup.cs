// Host stand-in step, run by stubs/env (compiled once by mcs into stubs/bin/host-setup.exe).
// It sets up the folders and registry keys that every Windows has and the programs use, when they
// are missing: the user's Desktop, Fonts and Pictures folders, HKCU EUDC\<default code page> (the
// EUDC link key, holding SystemDefaultEUDCFont = EUDC.TTE as a new Windows does), HKCU
// Software\Microsoft\Windows\CurrentVersion\Run (the autostart key, empty), and HKLM
// SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts filled from this machine's fonts (fc-list):
// one value "Family Style (TrueType)" or "(OpenType)" per face, holding the font file's path.
using System;
using System.Diagnostics;
using System.IO;
using Microsoft.Win32;

class HostSetup
{
    const string FontsKey = @"SOFTWARE\Microsoft\Windows NT\CurrentVersion\Fonts";

    static void Main()
    {
        foreach (var folder in new[] { Environment.SpecialFolder.DesktopDirectory, Environment.SpecialFolder.Fonts,
                                       Environment.SpecialFolder.MyPictures })
            Directory.CreateDirectory(Environment.GetFolderPath(folder));
        string eudc = @"EUDC\" + System.Text.Encoding.Default.CodePage;
        using (RegistryKey key = Registry.CurrentUser.OpenSubKey(eudc))
            if (key == null)
                using (RegistryKey created = Registry.CurrentUser.CreateSubKey(eudc))
                    created.SetValue("SystemDefaultEUDCFont", "EUDC.TTE");
        string run = @"Software\Microsoft\Windows\CurrentVersion\Run";
        using (RegistryKey key = Registry.CurrentUser.OpenSubKey(run))
            if (key == null) Registry.CurrentUser.CreateSubKey(run).Close();

        using (RegistryKey key = Registry.LocalMachine.OpenSubKey(FontsKey))
            if (key != null) return;
        var psi = new ProcessStartInfo("fc-list", "-f \"%{family[0]}|%{style[0]}|%{file}\\n\"") {
            UseShellExecute = false, RedirectStandardOutput = true };
        string[] lines;
        using (Process fc = Process.Start(psi)) {
            lines = fc.StandardOutput.ReadToEnd().Split('\n');
            fc.WaitForExit();
        }
        using (RegistryKey key = Registry.LocalMachine.CreateSubKey(FontsKey))
            foreach (string line in lines) {
                string[] f = line.Split('|');
                if (f.Length != 3) continue;
                string ext = Path.GetExtension(f[2]).ToLowerInvariant();
                if (ext != ".ttf" && ext != ".ttc" && ext != ".otf") continue;
                string name = f[1] == "Regular" || f[1] == "" ? f[0] : f[0] + " " + f[1];
                key.SetValue(name + (ext == ".otf" ? " (OpenType)" : " (TrueType)"), f[2]);
            }
    }
}

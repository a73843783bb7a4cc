/*
 * Installs the application by writing each embedded program resource into a per-company folder
 * under the chosen program directory, then setting up a per-user data folder with read-only terms
 * and read-me texts. MainProc runs the whole job in order, and MakeShortCut and LogIncrement help
 * it along. Every created path is added to LogText, which ends up in a read-only install log. Each
 * shortcut path is also filled into a delete-script template. The method then works out a trial
 * condition and writes it to the app's registry values and uninstall entries, updating the
 * progress bar and labels at fixed checkpoints throughout.
 */
using System;
using System.CodeDom.Compiler;
using System.ComponentModel;
using System.Diagnostics;
using System.IO;
using System.Reflection;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using FrameCaptureInstall.My;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace FrameCaptureInstall
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Runs the full install synchronously on the UI thread, calling Refresh after each step so
        /// progress shows without a message loop. Any I/O or registry failure throws out of the
        /// method, so Installed is set only after the last step succeeds. Later steps depend on
        /// earlier ones: shortcut paths must be known before the delete script is written, and dt6
        /// must exist before the serial is built.
        /// </summary>
        private void MainProc()
        {
            string objPath;

            var asm = Assembly.GetExecutingAssembly();
            var afv = FileVersionInfo.GetVersionInfo(asm.Location);
            // Pads the minor part to two digits, so product major 3 and minor 5 give "3.05". This
            // string is saved to the registry and shown in the uninstall display name.
            _LatestVer = $"{afv.ProductMajorPart}.{afv.ProductMinorPart:00}";

            Label14.Text = "インストールしています。。。";
            Label14.Refresh();

            // ========================================
            var dt1 = DateTime.Now;
            LabelBeginTime.Text = "インストール開始：" + "　" + dt1;
            LabelBeginTime.Visible = true;
            LabelBeginTime.Refresh();

            ProgressBar1.Value = 0;
            ProgressBar1.Refresh();
            LabelIndicator.Visible = true;
            LabelIndicator.Text = "";
            LabelIndicator.Refresh();

            // Relative folder of company name and app name, used for both the program folder and
            // the data folder under ApplicationData.
            var InstallFolder = Application.CompanyName + @"\" + MyAppName;

            var inst_path = TextBoxProgramFiles.Text + @"\" + InstallFolder;

            string OLD_PATH;
            var c = Conversions.ToString(Path.DirectorySeparatorChar);
            OLD_PATH = "";
            // OLD_PATH is the parent folder of the earlier install's recorded path, found by
            // cutting at the last separator. For a recorded path ending in "...\Co\App\App.exe",
            // OLD_PATH becomes "...\Co\App". It stays empty unless that path mentions both the
            // company and app names.
            if (_InstPath != "" & _InstPath.Contains(c) & _InstPath.Contains(Application.CompanyName) & _InstPath.Contains(MyAppName))
            {
                OLD_PATH = _InstPath.Substring(0, _InstPath.LastIndexOf(c));
            }

            // When AncientVer is set, the current target folder, its sibling delete script and any
            // earlier install folder are all removed before the fresh copy is written.
            if (AncientVer)
            {
                if (Directory.Exists(inst_path))
                {
                    Directory.Delete(inst_path, true);
                }

                // The delete script sits beside the install folder rather than inside it, named
                // after the folder with "_DeleteScript.vbs" appended. This is the same path that
                // is rebuilt and rewritten near the end.
                var ang_folder_del_script = inst_path + @"_DeleteScript.vbs";
                if (File.Exists(ang_folder_del_script))
                {
                    File.Delete(ang_folder_del_script);
                }

                if (OLD_PATH != "")
                {
                    if (Directory.Exists(OLD_PATH))
                    {
                        Directory.Delete(OLD_PATH, true);
                    }

                    var old_folder_del_script = OLD_PATH + @"_DeleteScript.vbs";
                    if (File.Exists(old_folder_del_script))
                    {
                        File.Delete(old_folder_del_script);
                    }
                }
            }

            // If the earlier install lived somewhere other than the new target, that old folder
            // and its script are removed, so only one copy is left behind.
            if ((inst_path != OLD_PATH) & (OLD_PATH != ""))
            {
                if (Directory.Exists(OLD_PATH))
                {
                    Directory.Delete(OLD_PATH, true);
                }

                var old_folder_del_script = OLD_PATH + @"_DeleteScript.vbs";
                if (File.Exists(old_folder_del_script))
                {
                    File.Delete(old_folder_del_script);
                }
            }

            if (!Directory.Exists(inst_path))
            {
                Directory.CreateDirectory(inst_path);
            }

            // LogText collects one created path per line, and the log-file step at the end
            // prefixes it with a timestamp.
            LogText = LogText + "\r\n" + inst_path;

            ProgressBar1.Value = 5;
            ProgressBar1.Refresh();
            LabelIndicator.Text = "[" + TextBoxProgramFiles.Text + "]内に専用フォルダを設置しました。";
            LabelIndicator.Refresh();


            // InstalledMainPath is kept in a field because the shortcut, registry and DisplayIcon
            // steps all point at it.
            InstalledMainPath = inst_path + @"\" + MyAppName + ".exe";
            {
                var obj1 = FrameCaptureInstall.My.Resources.Resources.Frame_Capture;
                File.WriteAllBytes(InstalledMainPath, obj1);
            }

            LogText = LogText + "\r\n" + InstalledMainPath;
            ProgressBar1.Value = 10;
            ProgressBar1.Refresh();
            LabelIndicator.Text = "当アプリ本体を追加しました。";
            LabelIndicator.Refresh();



            // ======================================== Registration
            {
                // Each of the five tool copies below goes through LogIncrement, which adds one to
                // the bar. That takes it from 10 to 15, matching the fixed value set right after.
                var obj1 = FrameCaptureInstall.My.Resources.Resources.Registration;

                objPath = inst_path + @"\" + "Registration.exe";
                File.WriteAllBytes(objPath, obj1);
                LogIncrement(objPath);
            }

            // ======================================== Activation
            {
                var obj1 = FrameCaptureInstall.My.Resources.Resources.Activation;

                objPath = inst_path + @"\" + "Activation.exe";
                File.WriteAllBytes(objPath, obj1);
                LogIncrement(objPath);
            }

            // ========================================  Recycler
            {
                var obj1 = FrameCaptureInstall.My.Resources.Resources.Recycler;

                objPath = inst_path + @"\" + "Recycler.exe";
                File.WriteAllBytes(objPath, obj1);
                LogIncrement(objPath);
            }

            // ======================================== Uninstall
            string objPath_Uninstall;
            {
                var obj1 = FrameCaptureInstall.My.Resources.Resources.Uninstall;

                objPath_Uninstall = inst_path + @"\" + "Uninstall.exe";
                File.WriteAllBytes(objPath_Uninstall, obj1);
                LogIncrement(objPath_Uninstall);
            }

            // ======================================== TOOLs
            string objPath_TOOLs;
            {
                var obj1 = FrameCaptureInstall.My.Resources.Resources.TOOLs;

                objPath_TOOLs = inst_path + @"\" + "TOOLs.exe";
                File.WriteAllBytes(objPath_TOOLs, obj1);
                LogIncrement(objPath_TOOLs);
            }

            ProgressBar1.Value = 15;
            ProgressBar1.Refresh();
            LabelIndicator.Text = "関連ツールを追加しました。";
            LabelIndicator.Refresh();





            // ========================================  Temporary Data  %appdata%
            var temp_path = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + @"\" + InstallFolder;
            // Directory.Delete with recursion fails on read-only files, so the read-only flag is
            // cleared on every file first. The terms and read-me files are left read-only on
            // purpose, so this step is needed.
            if (AncientVer & Directory.Exists(temp_path))
            {
                var fs1 = Directory.GetFiles(temp_path, "*", SearchOption.AllDirectories);
                int loopTo = Information.UBound(fs1);
                for (int i = 0; i <= loopTo; i++)
                {
                    var fa0 = File.GetAttributes(fs1[i]);
                    if ((fa0 & FileAttributes.ReadOnly) == FileAttributes.ReadOnly)
                    {
                        File.SetAttributes(fs1[i], fa0 & ~FileAttributes.ReadOnly);
                    }
                }

                Directory.Delete(temp_path, true);
            }

            // The data folder is created whether or not it was deleted just above, so the text
            // files below always have a target.
            if (!Directory.Exists(temp_path))
            {
                Directory.CreateDirectory(temp_path);
            }

            LogText = LogText + "\r\n" + temp_path;

            ProgressBar1.Value = 20;
            ProgressBar1.Refresh();
            LabelIndicator.Text = "当アプリ専用データフォルダを設置しました。";
            LabelIndicator.Refresh();




            // ======================================== Terms				
            UnicodeEncoding uniEnc_FileWrite = (UnicodeEncoding)Encoding.Unicode;


            objPath = temp_path + @"\" + "TermsOfUse.txt";

            {
                var obj2 = FrameCaptureInstall.My.Resources.Resources.TermsOfUse;

                // An existing copy is made writable and deleted before the rewrite, because a
                // read-only file from an earlier install would block the write. The new file is
                // written as UTF-16 and then made read-only again.
                if (File.Exists(objPath))
                {
                    var fa0 = File.GetAttributes(objPath);
                    if ((fa0 & FileAttributes.ReadOnly) == FileAttributes.ReadOnly)
                    {
                        File.SetAttributes(objPath, fa0 & ~FileAttributes.ReadOnly);
                    }

                    File.Delete(objPath);
                }

                File.WriteAllText(objPath, obj2, uniEnc_FileWrite);
                // 読み取り属性付加
                var fa = File.GetAttributes(objPath);
                File.SetAttributes(objPath, fa | FileAttributes.ReadOnly);
                LogIncrement(objPath);
            }



            ProgressBar1.Value = 25;
            ProgressBar1.Refresh();
            LabelIndicator.Text = "利用規約を追加しました。";
            LabelIndicator.Refresh();



            // ======================================== MANUAL
            string ManualPath;
            {
                // Same replace-and-lock sequence as the terms file. ManualPath is kept because it
                // is later registered as the uninstall Readme entry.
                var obj2 = FrameCaptureInstall.My.Resources.Resources.ReadMe;

                ManualPath = temp_path + @"\" + "ReadMe.txt";
                if (File.Exists(ManualPath))
                {

                    var fa0 = File.GetAttributes(ManualPath);
                    if ((fa0 & FileAttributes.ReadOnly) == FileAttributes.ReadOnly)
                    {
                        File.SetAttributes(ManualPath, fa0 & ~FileAttributes.ReadOnly);
                    }

                    File.Delete(ManualPath);
                }

                File.WriteAllText(ManualPath, obj2, uniEnc_FileWrite);
                // 読み取り属性付加
                var fa = File.GetAttributes(ManualPath);
                File.SetAttributes(ManualPath, fa | FileAttributes.ReadOnly);
                LogIncrement(ManualPath);
            }

            ProgressBar1.Value = 30;
            ProgressBar1.Refresh();
            LabelIndicator.Text = "[ReadMe]を追加しました。";
            LabelIndicator.Refresh();



            // A clean reinstall deletes only the app's .config file, which sits in the same
            // ApplicationData company\app folder as temp_path. Nothing is deleted for first
            // installs, AncientVer upgrades, or when the earlier state was "Uninstalled".
            if (!AncientVer & Re_Install && _Condition != "Uninstalled" && RadioButton_ReInstallClean.Checked)
            {
                var conf1 = Path.Combine(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), Application.CompanyName), MyAppName);
                var conf = conf1 + @"\" + MyAppName + ".config";
                if (File.Exists(conf))
                {
                    My.MyProject.Computer.FileSystem.DeleteFile(conf);
                }
            }

            // The bar jumps straight to 70 here, and the shortcut steps below add small increments
            // on top of that.
            ProgressBar1.Value = 70;
            ProgressBar1.Refresh();





            // ========================================
            string objPath_STARTMENU_MainApp;
            string objPath_Main = "";
            string objPath_TOOLs_var = "";
            string objPath_STARTMENU_Top = "";
            string objPath_DeskTop_Link = "";
            string objPath_QL_Link = "";
            string objPath_STARTUP_Link = "";

            objPath_STARTMENU_MainApp = Environment.GetFolderPath(Environment.SpecialFolder.Programs);

            LabelIndicator.Text = "スタートメニューの「すべてのプログラム」内に [ brabetro's software ] フォルダを設置しています。";
            LabelIndicator.Refresh();
            ProgressBar1.Value += 1;
            ProgressBar1.Refresh();

            var objPath_MENU_ACC_ROOT = objPath_STARTMENU_MainApp + @"\" + Application.CompanyName;
            var objPath_TOOLs_name = objPath_STARTMENU_MainApp + @"\" + Application.CompanyName + @"\" + @"[TOOLs]";


            ProgressBar1.Value += 1;
            ProgressBar1.Refresh();
            // 「すべてのプログラム」内に会社名のフォルダをつくる
            if (!Directory.Exists(objPath_MENU_ACC_ROOT))
            {
                Directory.CreateDirectory(objPath_MENU_ACC_ROOT);
            }

            // When Win8L is set, no "[TOOLs]" subfolder is made, and the tools shortcut goes
            // straight into the company folder instead (see the else branch at shortcut [2]).
            if (!Win8L)
            {
                if (!Directory.Exists(objPath_TOOLs_name))
                {
                    Directory.CreateDirectory(objPath_TOOLs_name);
                }

                LogText = LogText + "\r\n" + objPath_TOOLs_name;
            }

            ProgressBar1.Value += 1;
            ProgressBar1.Refresh();








            // ========================================

            if (CheckBoxMainShortCutStartMenuAllPrograms.Checked | CheckBoxMainShortCutStartMenuMyFolder.Checked | CheckBoxMainShortCutDeskTop.Checked | CheckBoxMainShortCutQuickLaunch.Checked | CheckBoxMainShortCutStartUp.Checked)
            {
                ProgressBar1.Value = 75;
                ProgressBar1.Refresh();
                LabelIndicator.Text = "インストール・オプションで指定したショートカットを追加しています。。。";
                LabelIndicator.Refresh();
            }

            // ----------[1]  スタートメニュー専用フォルダ　本体ショートカット
            MakeShortCut(objPath_MENU_ACC_ROOT, InstalledMainPath, true, CheckBoxMainShortCutStartMenuMyFolder.Checked, ref objPath_Main, false);

            if (CheckBoxMainShortCutStartMenuMyFolder.Checked)
            {
                ProgressBar1.Value = 80;
                ProgressBar1.Refresh();
                LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の [ brabetro's software ] フォルダ内に" + "\r\n" + "当アプリ本体へのショートカットを追加しました。";
                LabelIndicator.Refresh();
            }


            // ---------[2]  スタートメニュー専用フォルダ　TOOLsへのショートカット
            if (!Win8L)
            {
                // The tools shortcut is always created (chkbox is true), either in the "[TOOLs]"
                // subfolder or, when Win8L is set, in the company folder.
                MakeShortCut(objPath_TOOLs_name, objPath_TOOLs, true, true, ref objPath_TOOLs_var, false);
            }
            else
            {
                MakeShortCut(objPath_MENU_ACC_ROOT, objPath_TOOLs, true, true, ref objPath_TOOLs_var, false);
            }

            ProgressBar1.Value = 85;
            ProgressBar1.Refresh();
            LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の [ brabetro's software ] フォルダ内に" + "\r\n" + "[TOOLs] へのショートカットを追加しました。";
            LabelIndicator.Refresh();

            // ----------[3]  スタートメニュー(トップ）本体ショートカット
            MakeShortCut(objPath_STARTMENU_MainApp, InstalledMainPath, false, CheckBoxMainShortCutStartMenuAllPrograms.Checked, ref objPath_STARTMENU_Top, false);

            if (CheckBoxMainShortCutStartMenuAllPrograms.Checked)
            {
                ProgressBar1.Value += 1;
                ProgressBar1.Refresh();
                LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の直下に、当アプリ本体のショートカットを追加しました。";
                LabelIndicator.Refresh();
            }

            // ----------[4]  デスクトップ本体ショートカット
            var objPath_DeskTop = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory);
            // Passing DT true makes the desktop link name always equal the app name plus ".lnk",
            // whatever the target file is called.
            MakeShortCut(objPath_DeskTop, InstalledMainPath, false, CheckBoxMainShortCutDeskTop.Checked, ref objPath_DeskTop_Link, true);
            if (CheckBoxMainShortCutDeskTop.Checked)
            {
                ProgressBar1.Value += 1;
                ProgressBar1.Refresh();
                LabelIndicator.Text = "当アプリ本体へのショートカットを、デスクトップに追加しました。";
                LabelIndicator.Refresh();
            }

            // ----------[5]  QL内の本体ショートカット
            var objQL = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + @"\Microsoft\Internet Explorer\Quick Launch";
            // The quick-launch link is only considered when that folder exists. Otherwise
            // objPath_QL_Link stays empty and the script placeholder is replaced with an empty
            // string.
            if (Directory.Exists(objQL))
            {
                MakeShortCut(objQL, InstalledMainPath, false, CheckBoxMainShortCutQuickLaunch.Checked, ref objPath_QL_Link, false);
                if (CheckBoxMainShortCutQuickLaunch.Checked)
                {
                    ProgressBar1.Value += 1;
                    ProgressBar1.Refresh();
                    LabelIndicator.Text = "当アプリ本体へのショートカットを、クイック起動に追加しました。";
                    LabelIndicator.Refresh();
                }
            }


            // ----------[6]  スタートアップ（常駐）内の本体ショートカット
            var objPath_STARTUP = Environment.GetFolderPath(Environment.SpecialFolder.Startup);
            MakeShortCut(objPath_STARTUP, InstalledMainPath, false, CheckBoxMainShortCutStartUp.Checked, ref objPath_STARTUP_Link, false);
            if (CheckBoxMainShortCutStartUp.Checked)
            {
                ProgressBar1.Value += 1;
                ProgressBar1.Refresh();
                LabelIndicator.Text = "当アプリ本体へのショートカットを、スタートアップに追加しました。";
                LabelIndicator.Refresh();
            }


            // ---------------------------------------- <<






            ProgressBar1.Value = 90;
            ProgressBar1.Refresh();
            LabelIndicator.Text = "設置作業を終了中です。。。";
            LabelIndicator.Refresh();

            // ---------------------------------------- <<       
            var dt6 = Directory.GetCreationTime(temp_path);
            // The log header is the creation time of the data folder, not the current time. The
            // same dt6 value is later used as the install date and inside the serial.
            LogText = dt6 + LogText;
            // The log file sits beside the data folder in ApplicationData\company, not inside it.
            // An old read-only copy is unlocked and deleted so the new write can succeed.
            var LogTextFile = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + @"\" + Application.CompanyName + @"\" + MyAppName + "_InstalledLog.txt";
            if (File.Exists(LogTextFile))
            {
                var fa0 = File.GetAttributes(LogTextFile);
                if ((fa0 & FileAttributes.ReadOnly) == FileAttributes.ReadOnly)
                {
                    File.SetAttributes(LogTextFile, fa0 & ~FileAttributes.ReadOnly);
                }

                File.Delete(LogTextFile);
            }

            var writer1 = new StreamWriter(LogTextFile, false, Encoding.Unicode);
            writer1.Write(LogText);
            writer1.Close();
            var newAttributes = File.GetAttributes(LogTextFile);
            File.SetAttributes(LogTextFile, newAttributes | FileAttributes.ReadOnly);

            // Built from the same parts as inst_path plus "_DeleteScript.vbs", so it is the
            // sibling script handled near the start of the method.
            var del_script = TextBoxProgramFiles.Text + @"\" + Application.CompanyName + @"\" + MyAppName + "_DeleteScript.vbs";
            if (AncientVer && File.Exists(del_script))
            {
                File.Delete(del_script);
            }

            // The script template's placeholders are filled by plain text replacement with the app
            // name, the tools folder and the six shortcut paths collected above.
            var str1 = FrameCaptureInstall.My.Resources.Resources.ScriptBase;
            str1 = str1.Replace("**********", MyAppName);

            if (!Win8L)
            {
                str1 = str1.Replace("EX_FOLDERNAME", objPath_TOOLs_name);
            }

            str1 = str1.Replace("EX_SHORTCUT1", objPath_TOOLs_var);
            str1 = str1.Replace("EX_SHORTCUT2", objPath_Main);
            str1 = str1.Replace("EX_SHORTCUT3", objPath_STARTMENU_Top);
            str1 = str1.Replace("EX_SHORTCUT4", objPath_DeskTop_Link);
            str1 = str1.Replace("EX_SHORTCUT5", objPath_QL_Link);
            str1 = str1.Replace("EX_SHORTCUT6", objPath_STARTUP_Link);

            var writer2 = new StreamWriter(del_script, false, Encoding.Unicode);
            writer2.Write(str1);
            writer2.Close();

            if (AncientVer)
            {
                Settings.DeleteMyAppRegistry();
            }

            var dt7 = DateTime.Now;

            string Req = "";
            string _Cndtn = "";
            // Because || binds more loosely than &, this is: condition empty, or AncientVer, or
            // (not AncientVer and reinstall and "Uninstalled"). In any of those cases the state
            // resets to "Trial"; otherwise the earlier condition carries over.
            if (_Condition == "" || AncientVer || !AncientVer & Re_Install & _Condition == "Uninstalled")
            {
                _Cndtn = "Trial";
            }
            else
            {
                _Cndtn = _Condition;
            }

            // ------------------------------------------------ レジストリ
            if (Settings.regkeyExist())
            {
                DateTime myInstTerm = default;
                bool isMatch = false;
                try
                {
                    // The stored install-date text must parse as a date. A parse failure shows the
                    // warning and marks the install as tampered.
                    myInstTerm = Conversions.ToDate(_InstDate);
                }
                catch (Exception ex)
                {
                    ProjectData.SetProjectError(ex);

                    MessageBox.Show("インストーラは不正行為を検出しました。", MyAppName + " のインストール", MessageBoxButtons.OK, MessageBoxIcon.Warning);
                    isMatch = true;
                    ProjectData.ClearProjectError();
                }

                // Once tampering is found, the condition becomes "HACKED" and none of the path,
                // version or update values below are rewritten. Only "99_Condition" is saved.
                if (isMatch | _Condition == "HACKED")
                {
                    _Cndtn = "HACKED";
                    Req = "\r\n" + "ただしインストーラは異常を検知しており" + "\r\n" + "当アプリ本体は利用" + "不" + "可となります。";
                }
                else
                {
                    // An activated install keeps its condition and skips the trial-period
                    // arithmetic entirely.
                    if (_Cndtn == "Activated")
                    {
                        Req = "\r\n" + "ご登録状況は保護されています。" + "\r\n" + "当アプリをご愛用くださり、誠にありがとうございます。";
                    }
                    else
                    {
                        // ========================================
                        var span1 = TimeSpan.FromDays(30d) - (DateTime.Now - myInstTerm);
                        string RemainLimit = "";

                        // span1 is thirty days minus the time since the install date. For example,
                        // 27 days and 12 hours elapsed leaves 2 days 12 hours, shown as "2 日と 12
                        // 時間". RemainLimit stays empty once the span is zero or negative.
                        if (span1.TotalDays > 0d)
                        {
                            // With less than a day left but at least an hour, hours and minutes
                            // are shown instead. For example, 29 days 20 hours elapsed leaves 0
                            // days 4 hours, shown as "4 時間と m 分".
                            if (span1.Days == 0 & span1.Hours > 0)
                            {
                                RemainLimit = span1.Hours + " 時間と " + span1.Minutes + " 分";
                            }
                            else
                            {
                                RemainLimit = span1.Days + " 日と " + span1.Hours + " 時間";
                            }
                        }

                        // An empty stored date and a stored date matching its own reparsed text
                        // are handled the same way: expired becomes "FINISHED" with the notice,
                        // otherwise the remaining time is shown.
                        if (_InstDate == "")
                        {
                            if (span1.TotalDays <= 0d)
                            {
                                _Cndtn = "FINISHED";
                                Req = "\r\n" + "ただし試用期間はすでに満了していますので" + "\r\n" + "当アプリ本体は実質的に利用" + "不" + "可となります。" + "\r\n" + "\r\n";
                                Req = Req + "なお関連ツールは現在も利用可能で" + "\r\n";
                                Req = Req + "シェアウェア登録やアンインストール等の必要な処理" + "が" + "可能です。";
                            }
                            else
                            {
                                Req = "試用期間は【残り " + RemainLimit + " 】です。" + "\r\n" + "\r\n" + "制限は日数だけで、機能上の制限はありません。" + "\r\n" + "当アプリの機能をフルにお楽しみください。" + "\r\n" + "ご利用ありがとうございます。";
                            }
                        }
                        else if (_InstDate == myInstTerm.ToString())
                        {
                            if (span1.TotalDays <= 0d)
                            {
                                _Cndtn = "FINISHED";
                                Req = "\r\n" + "ただし試用期間はすでに満了していますので" + "\r\n" + "当アプリ本体は実質的に利用" + "不" + "可となります。" + "\r\n" + "\r\n";
                                Req = Req + "なお関連ツールは現在も利用可能で" + "\r\n";
                                Req = Req + "シェアウェア登録やアンインストール等の必要な処理" + "が" + "可能です。";
                            }
                            else
                            {
                                Req = "試用期間は【残り " + RemainLimit + " 】です。" + "\r\n" + "\r\n" + "制限は日数だけで、機能上の制限はありません。" + "\r\n" + "当アプリの機能をフルにお楽しみください。" + "\r\n" + "ご利用ありがとうございます。";
                            }
                        }
                        else
                        {
                            // The stored date parsed but does not round-trip through ToString in
                            // the current culture, so it is treated as altered and marked
                            // "HACKED".
                            _Cndtn = "HACKED";

                            Req = "\r\n" + "ただしインストーラは異常を検知しており" + "\r\n" + "当アプリ本体は利用" + "不" + "可となります。";
                        }
                    }

                    // ========================================
                    string g11 = "00_Installed AppPath";
                    // objPath is reused as a ref buffer for each value, so each string is assigned
                    // to it just before its save call.
                    objPath = inst_path + @"\" + MyAppName + ".exe";
                    Settings.SaveToRegistrySTR(g11, ref objPath);
                    Settings.SaveToRegistrySTR("03_Latest Version", ref _LatestVer);
                    string g12 = "04_Latest Update";
                    objPath = dt7.ToString();
                    Settings.SaveToRegistrySTR(g12, ref objPath);
                }

                // The condition is saved on every path through the existing-key branch, including
                // "HACKED" and "FINISHED".
                Settings.SaveToRegistrySTR("99_Condition", ref _Cndtn);
            }
            else
            {
                // With no app registry key yet, this is a first install. Path, version and the
                // worked-out condition are saved, and the message promises a full thirty-day
                // trial.
                string g11 = "00_Installed AppPath";
                objPath = inst_path + @"\" + MyAppName + ".exe";
                Settings.SaveToRegistrySTR(g11, ref objPath);
                Settings.SaveToRegistrySTR("03_Latest Version", ref _LatestVer);
                Settings.SaveToRegistrySTR("99_Condition", ref _Cndtn);

                // A new install date and serial are generated only for AncientVer upgrades or when
                // no serial exists, so a reinstall keeps its earlier serial.
                if (AncientVer | _SerialNo == "")
                {
                    // The seed is the product of the current millisecond and second, so it ranges
                    // from 0 to 58941 and is 0 whenever either part is 0.
                    var rnd = new Random(DateTime.Now.Millisecond * DateTime.Now.Second);
                    var myRL = rnd.Next();
                    // Next returns a non-negative int of at most eight hex digits. "x9" therefore
                    // always has a leading zero, and Substring(1, 8) keeps exactly the last eight
                    // digits.
                    var myRLs = myRL.ToString("x9");
                    _SerialNo = "【 " + MyAppName + "_" + dt6 + "-" + myRLs.Substring(1, 8) + " 】";
                    string g13 = "01_Installed Date";
                    objPath = dt6.ToString();
                    Settings.SaveToRegistrySTR(g13, ref objPath);
                    Settings.SaveToRegistrySTR("02_Serial Number", ref _SerialNo);
                }

                Req = "試用期間は只今より【３０日間】です。" + "\r\n" + "\r\n" + "制限は日数だけで、機能上の制限はありません。" + "\r\n" + "当アプリの機能をフルにお楽しみください。" + "\r\n" + "ご利用ありがとうございます。";
            }

            ProgressBar1.Value = 95;
            ProgressBar1.Refresh();
            LabelIndicator.Text = "アンインストール用の情報をレジストリに保存しています。";
            LabelIndicator.Refresh();

            // These values go under the uninstall key through the Settings helpers. InstallSource
            // is this installer's own location, and ModifyPath points at the tools executable.
            var UninstallerPath = Assembly.GetExecutingAssembly().Location;
            var DisplayName = MyAppName + "   (version " + _LatestVer + ")";
            int verPart = afv.ProductMajorPart;
            Settings.SaveToRegistryUNinstallerDWORD("VersionMajor", ref verPart);
            verPart = afv.ProductMinorPart;
            Settings.SaveToRegistryUNinstallerDWORD("VersionMinor", ref verPart);
            Settings.SaveToRegistryUNINSTALLER("InstallLocation", ref inst_path);
            objPath = InstalledMainPath + ",0";
            Settings.SaveToRegistryUNINSTALLER("DisplayIcon", ref objPath);
            objPath = Application.CompanyName;
            Settings.SaveToRegistryUNINSTALLER("Publisher", ref objPath);
            Settings.SaveToRegistryUNINSTALLER("ModifyPath", ref objPath_TOOLs);
            Settings.SaveToRegistryUNINSTALLER("InstallSource", ref UninstallerPath);
            Settings.SaveToRegistryUNINSTALLER("Readme", ref ManualPath);
            // The short date with its slashes removed. In a culture showing a four-digit year and
            // two-digit month and day separated by "/", this gives eight digits.
            objPath = dt7.ToShortDateString().Replace("/", "");
            Settings.SaveToRegistryUNINSTALLER("InstallDate", ref objPath);
            Settings.SaveToRegistryUNINSTALLER("DisplayName", ref DisplayName);
            objPath = afv.ProductVersion.ToString();
            Settings.SaveToRegistryUNINSTALLER("DisplayVersion", ref objPath);
            Settings.SaveToRegistryUNINSTALLER("UninstallString", ref objPath_Uninstall);
            objPath = "https://brabetro.example";
            Settings.SaveToRegistryUNINSTALLER("URLUpdateInfo", ref objPath);
            objPath = "https://brabetro.example/Overview/FrameCapture.html";
            Settings.SaveToRegistryUNINSTALLER("URLInfoAbout", ref objPath);
            objPath = "https://brabetro.example/Overview/FrameCapture.html";
            Settings.SaveToRegistryUNINSTALLER("HelpLink", ref objPath);



            ProgressBar1.Value = 99;
            ProgressBar1.Refresh();

            ProgressBar1.Value = 100;
            ProgressBar1.Refresh();

            LabelIndicator.Text = "インスートル完了：　" + dt7;
            LabelIndicator.Refresh();
            Label14.Text = "インストールが終了しました。";
            Label14.Refresh();

            LabelBeginTime.Text = LabelBeginTime.Text + "\r\n" + "インスートル終了：　" + dt7;
            LabelBeginTime.Refresh();

            Refresh();
            // The one-second pause lets the refreshed final labels stay visible before the modal
            // message box takes focus.
            Thread.Sleep(1000);
            if (!Re_Install)
            {
                MessageBox.Show("おめでとうございます。" + "\r\n" + "[ " + MyAppName + " ] のインストールが正常に終了しました。" + "\r\n" + Req, "インストール成功", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }
            else
            {
                MessageBox.Show("おめでとうございます。" + "\r\n" + "[ " + MyAppName + " ] の再インストールが正常に終了しました。" + "\r\n" + Req, "再インストール成功", MessageBoxButtons.OK, MessageBoxIcon.Information);
            }

            // Reached only if no step above threw, so the flag marks a fully completed install.
            Installed = true;
        }

        /// <summary>
        /// Appends a created path to LogText and advances the bar by one step for each file
        /// written.
        /// </summary>
        private void LogIncrement(string txt)
        {
            LogText = LogText + "\r\n" + txt;
            // The guard keeps the increment from pushing Value past 100, the ceiling the
            // checkpoints in MainProc also use.
            if (ProgressBar1.Value < 100)
            {
                ProgressBar1.Value += 1;
            }

            ProgressBar1.Refresh();
        }


        // ***************************************************************************************************
        private void MakeShortCut(string strPath, string objPath, bool NamePlus, bool chkbox, ref string shortcutPath, bool DT)
        {
            // Works out the .lnk path in strPath for target objPath and returns it through
            // shortcutPath. The link itself is created and saved only when chkbox is true.
            // NamePlus picks the app-prefixed naming and DT forces the plain app name.
            int nsp = objPath.LastIndexOf(@"\");
            string s1t = objPath.Substring(nsp + 1, objPath.Length - nsp - 1);
            string[] exNames = new[] { ".exe", ".txt" };
            int n;
            int loopTo = Information.UBound(exNames);
            // Only the first listed extension found is removed. Replace drops every occurrence of
            // that substring, so "TOOLs.exe" becomes "TOOLs".
            for (n = 0; n <= loopTo; n++)
            {
                var exName = exNames[n];
                if (s1t.Contains(exName))
                {
                    s1t = s1t.Replace(exName, "");
                    break;
                }
            }

            // Naming cases: DT gives app name plus ".lnk"; no NamePlus keeps the target's own
            // stem; the tools target becomes "[TOOLs] App.lnk", or "App [TOOLs].lnk" when Win8L is
            // set; any other target gets the app name.
            if (DT)
            {
                s1t = MyAppName + @".lnk";
            }
            else if (!NamePlus)
            {
                s1t = s1t  +  @".lnk";
            }
            else if (s1t == "TOOLs")
            {
                if (!Win8L)
                {
                    s1t =  "[" + s1t + "] " + MyAppName + @".lnk";
                }
                else
                {
                    s1t = MyAppName +  " [" + s1t + "].lnk";
                }
            }
            else
            {
                s1t = MyAppName + @".lnk";
            }
            shortcutPath = Path.Combine(strPath, s1t);
            // The path is returned before this check, so callers always get a script entry even
            // for links that are never created.
            if (!chkbox)
            {
                return;
            }

            LogText = LogText + "\r\n" + shortcutPath;

            string TargetPath = objPath;
            {
                // Creates the COM object registered under this CLSID and calls its CreateShortcut
                // through late binding. The returned link object's properties are then set by name
                // and the link is written with Save.
                var shType = Type.GetTypeFromCLSID(Guid.Parse("72C24DD5-D70A-438B-8A42-98424B88AFB8"));
                var shell = RuntimeHelpers.GetObjectValue(Activator.CreateInstance(shType));
                var shLink = RuntimeHelpers.GetObjectValue(shType.InvokeMember("CreateShortcut", BindingFlags.InvokeMethod, null, RuntimeHelpers.GetObjectValue(shell), new object[] { shortcutPath }));
                NewLateBinding.LateSet(shLink, null, "TargetPath", new object[] { TargetPath }, null, null);
                NewLateBinding.LateSet(shLink, null, "WorkingDirectory", new object[] { strPath }, null, null);
                NewLateBinding.LateSet(shLink, null, "WindowStyle", new object[] { 1 }, null, null);

                // The desktop link and any name starting with the app name, including "App
                // [TOOLs].lnk" when Win8L is set, get the app description. Only other names get
                // the tool description.
                if (DT)
                {
                    NewLateBinding.LateSet(shLink, null, "Description", new object[] { MyAppDescription }, null, null);
                }
                else if (s1t.StartsWith(MyAppName))
                {
                    NewLateBinding.LateSet(shLink, null, "Description", new object[] { MyAppDescription }, null, null);
                }
                else
                {
                    NewLateBinding.LateSet(shLink, null, "description", new object[] { MyToolDescription }, null, null);
                }

                NewLateBinding.LateSet(shLink, null, "IconLocation", new object[] { objPath + ",0" }, null, null);
                NewLateBinding.LateCall(shLink, null, "Save", new object[] { }, null, null, null, true);
                // Both runtime-callable wrappers are released right away, so the COM objects are
                // not held until garbage collection.
                Marshal.FinalReleaseComObject(RuntimeHelpers.GetObjectValue(shLink));
                Marshal.FinalReleaseComObject(RuntimeHelpers.GetObjectValue(shell));
            }
        }
        /// <summary>
        /// Builds a 14-character hex string from a timestamp. The date is packed as a year×10000 +
        /// month×100 + day integer and the time as hour×10000 + minute×100 + second. For example,
        /// 13:05:09 gives 130509, and a fixed constant is added to each part.
        /// </summary>
        private static void MyValidKey(DateTime dt, ref string valiK)
        {
            var date = dt.Year * 10000 + dt.Month * 100 + dt.Day;
            int key1;
            var time = dt.Hour * 10000 + dt.Minute * 100 + dt.Second;
            key1 = date + 50365128;
            int key2 = time + 72518704;
            // For any four-digit year both sums lie between 16777216 and 268435455, so each "x7"
            // part is exactly seven hex digits. The time part comes first, then the date part.
            var keys1 = key2.ToString("x7") + key1.ToString("x7");


            valiK = keys1;
        }
    }
}

using System;
using System.ComponentModel;
using System.Diagnostics;
using System.IO;
using System.Reflection;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace ColorCodeResearcherInstall
{
    public partial class Form1 : global::System.Windows.Forms.Form
    {
        private void MainProc()
        {
            FileVersionInfo ver = global::System.Diagnostics.FileVersionInfo.GetVersionInfo(global::System.Reflection.Assembly.GetExecutingAssembly().Location);
            _LatestVer = ver.ProductMajorPart + "." + ver.ProductMinorPart.ToString("00");
            this.Label14.Text = "インストールしています。。。";
            this.Label14.Refresh();

            // インスートル　スタート表示
            DateTime @here = DateTime.Now;
            this.LabelBeginTime.Text = "インストール開始：　" + here.ToString();
            this.LabelBeginTime.Visible = true;
            this.LabelBeginTime.Refresh();

            this.ProgressBar1.Value = 0;
            this.ProgressBar1.Refresh();
            this.LabelIndicator.Visible = true;
            this.LabelIndicator.Text = "";
            this.LabelIndicator.Refresh();

            string CompAppName = global::System.Windows.Forms.Application.CompanyName + @"\" + MyAppName;
            string appFldr = this.TextBoxProgramFiles.Text + @"\" + CompAppName;

            // 登録ファイルから読み出した前回のパス取得
            string DirSep = Conversions.ToString(Path.DirectorySeparatorChar);
            string appFldrOLD = "";
            if (Operators.CompareString(_InstPath, "", false) != 0 && _InstPath.Contains(DirSep) 
                && _InstPath.Contains(global::System.Windows.Forms.Application.CompanyName) && _InstPath.Contains(MyAppName))
            {
                appFldrOLD = _InstPath.Substring(0, _InstPath.LastIndexOf(@DirSep));
            }

            // 利用中のアプリ本体のパスが、当インストーラパスではなかった場合
            if (AncientVer)
            {
                // 旧バージョンのインストール先を（たとえ違っていても）すべて削除
                if (Directory.Exists(appFldr))
                {
                    Directory.Delete(appFldr, true);
                }
                string updelbat = appFldr + "_DeleteScript.vbs";
                if (File.Exists(updelbat))
                {
                    File.Delete(updelbat);
                }

                // 事前のインストール場所が、当インストーラパスではなかった場合
                if (Operators.CompareString(appFldrOLD, "", false) != 0)
                {
                    if (Directory.Exists(appFldrOLD))
                    {
                        Directory.Delete(appFldrOLD, true);
                    }
                    string oldbat = appFldrOLD + "_DeleteScript.vbs";
                    if (File.Exists(oldbat))
                    {
                        File.Delete(oldbat);
                    }
                }
            }
            // 利用中のアプリ本体のパスが、当インストーラパスと違った場合
            if (!(Operators.CompareString(appFldr, appFldrOLD, false) == 0) & !(Operators.CompareString(appFldrOLD, "", false) == 0))
            {
                // 前回インストール時のフォルダ、ファイルは不要に付き削除
                if (Directory.Exists(appFldrOLD))
                {
                    Directory.Delete(appFldrOLD, true);
                }
                string oldbat = appFldrOLD + "_DeleteScript.vbs";
                if (File.Exists(oldbat))
                {
                    File.Delete(oldbat);
                }
            }


            // アプリ本体をセットアップ
            if ((Directory.Exists(appFldr) == false))
            {
                Directory.CreateDirectory(appFldr);
            }
            LogText = LogText + "\r\n" + appFldr;

            this.ProgressBar1.Value = 5;
            this.ProgressBar1.Refresh();
            this.LabelIndicator.Text = "[" + this.TextBoxProgramFiles.Text + "]内に専用フォルダを設置しました。";
            this.LabelIndicator.Refresh();

            // アプリケーション本体を追加
            this.InstalledMainPath = appFldr + @"\" + MyAppName + ".exe";
            var _data_exe = ColorCodeResearcherInstall.My.Resources.Resources.ColorCode_Researcher;
            File.WriteAllBytes(@InstalledMainPath, _data_exe);
            LogText = LogText + "\r\n" + InstalledMainPath;

            this.ProgressBar1.Value = 10;
            this.ProgressBar1.Refresh();
            this.LabelIndicator.Text = "当アプリ本体を追加しました。";
            this.LabelIndicator.Refresh();

            // 同梱ツールその１（Registration）を追加
            var _data_Registration = global::ColorCodeResearcherInstall.My.Resources.Resources.Registration;
            string RegistrationPath = appFldr + @"\Registration.exe";
            File.WriteAllBytes(@RegistrationPath, _data_Registration);
            LogIncrement(@RegistrationPath);

            // 同梱ツールその２（Activation）を追加
            var _data_Activation = global::ColorCodeResearcherInstall.My.Resources.Resources.Activation;
            string ActivationPath = appFldr + @"\Activation.exe";
            File.WriteAllBytes(@ActivationPath, _data_Activation);
            LogIncrement(@ActivationPath);

            // 同梱ツールその３（Recycler）を追加
            var _data_Recycler = global::ColorCodeResearcherInstall.My.Resources.Resources.Recycler;
            string RecyclerPath = appFldr + @"\Recycler.exe";
            File.WriteAllBytes(@RecyclerPath, _data_Recycler);
            LogIncrement(@RecyclerPath);

            // 同梱ツールその４（Uninstall）を追加
            var _data_Uninstall = global::ColorCodeResearcherInstall.My.Resources.Resources.Uninstall;
            string UninstallPath = appFldr + @"\Uninstall.exe";
            File.WriteAllBytes(@UninstallPath, _data_Uninstall);
            LogIncrement(@UninstallPath);

            // 同梱ツール集を追加
            var _data_TOOLs = global::ColorCodeResearcherInstall.My.Resources.Resources.TOOLs;
            string UtilTOOLsPath = appFldr + @"\TOOLs.exe";
            File.WriteAllBytes(@UtilTOOLsPath, _data_TOOLs);
            LogIncrement(@UtilTOOLsPath);

            this.ProgressBar1.Value = 15;
            this.ProgressBar1.Refresh();
            this.LabelIndicator.Text = "関連ツールを追加しました。";
            this.LabelIndicator.Refresh();

            // 利用中のアプリ本体のパスが、当インストーラパスではなかった場合
            string datFldr = global::System.Environment.GetFolderPath(global::System.Environment.SpecialFolder.ApplicationData) + @"\" + CompAppName;
            if (AncientVer)
            {
                if (Directory.Exists(datFldr))
                {
                    // 旧式プログラムで、[datFldr/MyKeyColor/FILES/
                    // BasicColors.txt/BasicColorsInit.txt/CollectedColors.txt/CollectedColorsInit.txt/NamedColors.txt/NamedColorsInit.txt]に属性が「読み取り専用」で記述されているファイルも削除する必要あり
                    string[] aryFiles = Directory.GetFiles(datFldr, "*", SearchOption.AllDirectories);
                    for (int aryFiles_i = 0, loopTo = aryFiles.Length - 1; aryFiles_i <= loopTo; aryFiles_i++)
                    {
                        FileAttributes ary_attribute = File.GetAttributes(aryFiles[aryFiles_i]);
                        if ((ary_attribute & System.IO.FileAttributes.ReadOnly) == System.IO.FileAttributes.ReadOnly)
                        {
                            File.SetAttributes(aryFiles[aryFiles_i], ary_attribute & ~global::System.IO.FileAttributes.ReadOnly);
                        }
                    }
                    Directory.Delete(datFldr, true);
                }
            }

            if (!Directory.Exists(datFldr))
            {
                Directory.CreateDirectory(datFldr);
            }
            LogText = LogText + "\r\n" + datFldr;

            this.ProgressBar1.Value = 20;
            this.ProgressBar1.Refresh();
            this.LabelIndicator.Text = "当アプリ専用データフォルダを設置しました。";
            this.LabelIndicator.Refresh();

            // 上記フォルダに [TermsOfUse.txt] を設置
            var utf16 = Encoding.Unicode;
            var _ptext_Terms = ColorCodeResearcherInstall.My.Resources.Resources.TermsOfUse;
            string TermsPath = datFldr + @"\TermsOfUse.txt";
            if (File.Exists(TermsPath))
            {
                // 古いファイルが存在した場合　先に削除
                FileAttributes ftb = File.GetAttributes(TermsPath);
                if ((ftb & System.IO.FileAttributes.ReadOnly) == System.IO.FileAttributes.ReadOnly)
                {
                    File.SetAttributes(TermsPath, ftb & ~global::System.IO.FileAttributes.ReadOnly);
                }
                File.Delete(TermsPath);
            }
            File.WriteAllText(@TermsPath, _ptext_Terms, utf16);
            FileAttributes oa1 = File.GetAttributes(TermsPath);
            File.SetAttributes(TermsPath, oa1 | global::System.IO.FileAttributes.ReadOnly);
            LogIncrement(@TermsPath);

            this.ProgressBar1.Value = 25;
            this.ProgressBar1.Refresh();
            this.LabelIndicator.Text = "利用規約を追加しました。";
            this.LabelIndicator.Refresh();

            // 上記フォルダに [ReadMe.txt] を設置
            var _ptext_ReadMe = ColorCodeResearcherInstall.My.Resources.Resources.ReadMe;
            string ReadMePath = datFldr + @"\ReadMe.txt";
            if (File.Exists(ReadMePath))
            {
                // 古いファイルが存在した場合　先に削除
                FileAttributes atb = File.GetAttributes(ReadMePath);
                if ((atb & System.IO.FileAttributes.ReadOnly) == System.IO.FileAttributes.ReadOnly)
                {
                    File.SetAttributes(ReadMePath, atb & ~global::System.IO.FileAttributes.ReadOnly);
                }
                File.Delete(ReadMePath);
            }
            File.WriteAllText(@ReadMePath, _ptext_ReadMe, utf16);
            FileAttributes oa2 = File.GetAttributes(ReadMePath);
            File.SetAttributes(ReadMePath, oa2 | global::System.IO.FileAttributes.ReadOnly);
            LogIncrement(@ReadMePath);

            this.ProgressBar1.Value = 30;
            this.ProgressBar1.Refresh();
            this.LabelIndicator.Text = "[ReadMe]を追加しました。";
            this.LabelIndicator.Refresh();

            // 上記フォルダ下の２段目に別段のサブフォルダ [FILES] を作製（途中にフォルダはありません）
            this.LabelIndicator.Text = "専用基礎データの追加中。。。";
            this.LabelIndicator.Refresh();
            string datFldrFiles = datFldr + @"\FILES";
            if ((Directory.Exists(datFldrFiles) == false))
            {
                Directory.CreateDirectory(datFldrFiles);
            }

            // バージョンアップ時（旧式も含む）で「同梱の初期値に( 初期化 )する操作」が「無い」場合、BasicColorsInit.txt/CollectedColorsInit.txt/NamedColorsInit.txt は組み込まないフラグ
            bool basSK = false;
            if (!AncientVer && Re_Install && !(Operators.CompareString(_Condition, "Uninstalled", false) == 0) && this.RadioButton_ReInstallVerUP.Checked)
            {
                basSK = true;
            }

            // サブフォルダ内 [FILES] 下に行末で一段落ち、さらに[BasicColors.txt]を追加、これが通常利用する色表になります。[BasicColorsBackUp.txt]は[BasicColors.txt(通常利用の色表)]のバックアップファイルです。
            var _ptext_Bas = ColorCodeResearcherInstall.My.Resources.Resources.BasicColors;
            string BasFilePath = datFldrFiles + @"\BasicColors.txt";
            File.WriteAllText(@BasFilePath, _ptext_Bas, utf16);
            LogIncrement(@BasFilePath);

            // バックアップファイルを[FILES]直下に追加
            var _ptext_BasBU = ColorCodeResearcherInstall.My.Resources.Resources.BasicColorsBackUp;
            string BasBUFilePath = datFldrFiles + @"\BasicColorsBackUp.txt";
            File.WriteAllText(@BasBUFilePath, _ptext_BasBU, utf16);
            LogIncrement(@BasBUFilePath);

            // サブフォルダ内 [FILES] 下に行末で一段落ち、さらに[CollectedColors.txt]を追加、通常利用するコードクリップ素材となります。[CollectedColorsBackUp.txt]は[CollectedColors.txt(通常利用のコードクリップ素材)]のバックアップファイルです。
            var _ptext_Col = ColorCodeResearcherInstall.My.Resources.Resources.CollectedColors;
            string ColFilePath = datFldrFiles + @"\CollectedColors.txt";
            File.WriteAllText(@ColFilePath, _ptext_Col, utf16);
            LogIncrement(@ColFilePath);

            // バックアップファイルを[FILES]直下に追加
            var _ptext_ColBU = ColorCodeResearcherInstall.My.Resources.Resources.CollectedColorsBackUp;
            string ColBUFilePath = datFldrFiles + @"\CollectedColorsBackUp.txt";
            File.WriteAllText(@ColBUFilePath, _ptext_ColBU, utf16);
            LogIncrement(@ColBUFilePath);

            // サブフォルダ内 [FILES] 下に行末で一段落ち、さらに[NamedColors.txt]を追加、通常利用する記憶色表となります。[NamedColorsBackUp.txt]は[NamedColors.txt(通常利用の記憶色表)]のバックアップファイルです。
            var _ptext_Nam = ColorCodeResearcherInstall.My.Resources.Resources.NamedColors;
            string NamFilePath = datFldrFiles + @"\NamedColors.txt";
            File.WriteAllText(@NamFilePath, _ptext_Nam, utf16);
            LogIncrement(@NamFilePath);

            // バックアップファイルを[FILES]直下に追加
            var _ptext_NamBU = ColorCodeResearcherInstall.My.Resources.Resources.NamedColorsBackUp;
            string NamBUFilePath = datFldrFiles + @"\NamedColorsBackUp.txt";
            File.WriteAllText(@NamBUFilePath, _ptext_NamBU, utf16);
            LogIncrement(@NamBUFilePath);

            // 退避用の初期値色表
            if (!basSK)
            {
                var _ptext_BasO = ColorCodeResearcherInstall.My.Resources.Resources.BasicColorsInit;
                string BasOFilePath = datFldrFiles + @"\BasicColorsInit.txt";
                File.WriteAllText(@BasOFilePath, _ptext_BasO, utf16);
                LogIncrement(@BasOFilePath);
                var _ptext_ColO = ColorCodeResearcherInstall.My.Resources.Resources.CollectedColorsInit;
                string ColOFilePath = datFldrFiles + @"\CollectedColorsInit.txt";
                File.WriteAllText(@ColOFilePath, _ptext_ColO, utf16);
                LogIncrement(@ColOFilePath);
                var _ptext_NamO = ColorCodeResearcherInstall.My.Resources.Resources.NamedColorsInit;
                string NamOFilePath = datFldrFiles + @"\NamedColorsInit.txt";
                File.WriteAllText(@NamOFilePath, _ptext_NamO, utf16);
                LogIncrement(@NamOFilePath);
            }

            // 同一Ver以上の再インストールで「削除してクリーン導入する操作」を選択した場合、全ての既存ファイルが削除されるので、追記２行の意味はない処理ですが、しないよりマシな措置。
            if (!AncientVer && Re_Install && !(Operators.CompareString(_Condition, "Uninstalled", false) == 0) && this.RadioButton_ReInstallClean.Checked)
            {
                string Dat_Path = global::System.IO.Path.Combine(global::System.IO.Path.Combine(global::System.Environment.GetFolderPath(global::System.Environment.SpecialFolder.ApplicationData), global::System.Windows.Forms.Application.CompanyName), MyAppName);
                string Dat_File = Dat_Path + @"\" + MyAppName + ".config";
                if (File.Exists(Dat_File))
                {
                    Microsoft.VisualBasic.FileIO.FileSystem.DeleteFile(Dat_File);
                }
            }

            this.ProgressBar1.Value = 70;
            this.ProgressBar1.Refresh();

            string linkUTLs = "";
            string linkTOOLs = "";
            string linkMain1 = "";
            string linkMain2 = "";
            string linkMain3 = "";
            string linkMain4 = "";
            string linkMain5 = "";
            string linkMain6 = "";
            string ProgsPath = global::System.Environment.GetFolderPath(global::System.Environment.SpecialFolder.Programs);
            this.LabelIndicator.Text = "スタートメニューの「すべてのプログラム」内に [ brabetro's software ] フォルダを設置しています。";
            this.LabelIndicator.Refresh();

            this.ProgressBar1.Value = (this.ProgressBar1.Value + 1);
            this.ProgressBar1.Refresh();

            string ProgsUTLsPath = ProgsPath + @"\" + global::System.Windows.Forms.Application.CompanyName;
            string ProgsHillPath = ProgsPath + @"\" + global::System.Windows.Forms.Application.CompanyName + @"\[TOOLs]";

            // すべてのプログラム内に専用フォルダを設置し、続いて（Win8、Win8.1対策として、すべてのプログラムの下段に「フォルダ」はなく直下にショートカットの設置となる措置）
            this.ProgressBar1.Value = (this.ProgressBar1.Value + 1);
            this.ProgressBar1.Refresh();
            if (Directory.Exists(ProgsUTLsPath) == false)
            {
                Directory.CreateDirectory(ProgsUTLsPath);
            }
            if (!Win8L)
            {
                if (Directory.Exists(ProgsHillPath) == false)
                {
                    Directory.CreateDirectory(ProgsHillPath);
                }
                LogText = LogText + "\r\n" + ProgsHillPath;
            }

            // オプションに選択されたショートカットを作成する
            this.ProgressBar1.Value = (this.ProgressBar1.Value + 1);
            this.ProgressBar1.Refresh();
            if (this.CheckBoxMainShortCutStartMenuAllPrograms.Checked | this.CheckBoxMainShortCutStartMenuMyFolder.Checked | this.CheckBoxMainShortCutDeskTop.Checked | this.CheckBoxMainShortCutQuickLaunch.Checked | this.CheckBoxMainShortCutStartUp.Checked)
            {
                this.ProgressBar1.Value = 75;
                this.ProgressBar1.Refresh();
                this.LabelIndicator.Text = "インストール・オプションで指定したショートカットを追加しています。。。";
                this.LabelIndicator.Refresh();
            }

            // スタートメニューの専用フォルダに当アプリ本体へのショートカットを追加
            MakeShortCut(ProgsUTLsPath, InstalledMainPath, true, this.CheckBoxMainShortCutStartMenuMyFolder.Checked, ref linkMain2, false);
            if (this.CheckBoxMainShortCutStartMenuMyFolder.Checked)
            {
                this.ProgressBar1.Value = 80;
                this.ProgressBar1.Refresh();
                this.LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の [ brabetro's software ] フォルダ内に"
                    + "\r\n当アプリ本体へのショートカットを追加しました。";
                this.LabelIndicator.Refresh();
            }

            // 専用フォルダ内の [TOOLs] に補助のTOOLsツールへのショートカットを追加　*** Win8以上はスタートメニューがフォルダ内に入れられないので、他のショートカットと同列に扱う
            if (!Win8L)
            {
                MakeShortCut(ProgsHillPath, UtilTOOLsPath, true, true, ref linkMain1, false);
            }
            else
            {
                MakeShortCut(ProgsUTLsPath, UtilTOOLsPath, true, true, ref linkMain1, false);
            }
            linkUTLs = UninstallPath;
            linkTOOLs = UtilTOOLsPath;

            this.ProgressBar1.Value = 85;
            this.ProgressBar1.Refresh();
            this.LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の [ brabetro's software ] フォルダ内に"
                + "\r\n[TOOLs] へのショートカットを追加しました。";
            this.LabelIndicator.Refresh();

            // オプションでチェックがあった場合　▶　スタートメニュー「すべてのプログラム」の直下に当アプリ本体へのショートカットを追加
            MakeShortCut(ProgsPath, InstalledMainPath, false, this.CheckBoxMainShortCutStartMenuAllPrograms.Checked, ref linkMain3, false);
            if (this.CheckBoxMainShortCutStartMenuAllPrograms.Checked)
            {
                this.ProgressBar1.Value = (this.ProgressBar1.Value + 1);
                this.ProgressBar1.Refresh();
                this.LabelIndicator.Text = "スタートメニュー内「すべてのプログラム」の直下に、当アプリ本体のショートカットを追加しました。";
                this.LabelIndicator.Refresh();
            }

            // デスクトップへショートカットを追加
            string desktopPath = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory);
            MakeShortCut(desktopPath, InstalledMainPath, false, this.CheckBoxMainShortCutDeskTop.Checked, ref linkMain4, true);
            if (this.CheckBoxMainShortCutDeskTop.Checked)
            {
                this.ProgressBar1.Value = (this.ProgressBar1.Value + 1);
                this.ProgressBar1.Refresh();
                this.LabelIndicator.Text = "当アプリ本体へのショートカットを、デスクトップに追加しました。";
                this.LabelIndicator.Refresh();
            }

            // クイック起動へ追加
            string QuickLaunchPath = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + @"\Microsoft\Internet Explorer\Quick Launch";
            if (Directory.Exists(QuickLaunchPath))
            {
                MakeShortCut(QuickLaunchPath, InstalledMainPath, false, this.CheckBoxMainShortCutQuickLaunch.Checked, ref linkMain5, false);
                if (this.CheckBoxMainShortCutQuickLaunch.Checked)
                {
                    this.ProgressBar1.Value = (this.ProgressBar1.Value + 1);
                    this.ProgressBar1.Refresh();
                    this.LabelIndicator.Text = "当アプリ本体へのショートカットを、クイック起動に追加しました。";
                    this.LabelIndicator.Refresh();
                }
            }

            // スタートアップへ追加
            string StartUpPath = Environment.GetFolderPath(Environment.SpecialFolder.Startup);
            MakeShortCut(StartUpPath, InstalledMainPath, false, this.CheckBoxMainShortCutStartUp.Checked, ref linkMain6, false);
            if (this.CheckBoxMainShortCutStartUp.Checked)
            {
                this.ProgressBar1.Value = (this.ProgressBar1.Value + 1);
                this.ProgressBar1.Refresh();
                this.LabelIndicator.Text = "当アプリ本体へのショートカットを、スタートアップに追加しました。";
                this.LabelIndicator.Refresh();
            }

            // インストール作業は終了へ向かう
            this.ProgressBar1.Value = 90;
            this.ProgressBar1.Refresh();
            this.LabelIndicator.Text = "設置作業を終了中です。。。";
            this.LabelIndicator.Refresh();

            // 利用者が操作時に参照するためのインストールログファイル出力（インストール終了時点に記録）
            DateTime PreviouslyInstalledDate = Directory.GetCreationTime(datFldr);
            LogText = PreviouslyInstalledDate.ToString() + LogText;
            string filePathAppLogs = global::System.Environment.GetFolderPath(global::System.Environment.SpecialFolder.ApplicationData) + @"\" + global::System.Windows.Forms.Application.CompanyName + @"\" + MyAppName + @"_InstalledLog.txt";
            if (File.Exists(@filePathAppLogs))
            {
                FileAttributes atbLogs = File.GetAttributes(filePathAppLogs);
                if ((atbLogs & System.IO.FileAttributes.ReadOnly) == System.IO.FileAttributes.ReadOnly)
                {
                    File.SetAttributes(filePathAppLogs, atbLogs & ~global::System.IO.FileAttributes.ReadOnly);
                }
                File.Delete(filePathAppLogs);
            }
            var sWriter = new StreamWriter(@filePathAppLogs, false, Encoding.Unicode);
            sWriter.Write(LogText);
            sWriter.Close();
            FileAttributes oaLogs = File.GetAttributes(filePathAppLogs);
            File.SetAttributes(filePathAppLogs, oaLogs | global::System.IO.FileAttributes.ReadOnly);

            // 上記ログを参照するアンインストールスクリプト
            string pathUninstBat = TextBoxProgramFiles.Text + @"\" + global::System.Windows.Forms.Application.CompanyName + @"\" + MyAppName + "_DeleteScript.vbs";
            if (AncientVer & File.Exists(@pathUninstBat))
            {
                File.Delete(@pathUninstBat);
            }

            var _ptext_Script = ColorCodeResearcherInstall.My.Resources.Resources.ScriptBase;
            _ptext_Script = _ptext_Script.Replace("**********", MyAppName);
            if (!Win8L)
            {
                _ptext_Script = _ptext_Script.Replace("EX_FOLDERNAME", ProgsHillPath);
            }
            _ptext_Script = _ptext_Script.Replace("EX_SHORTCUT1", linkMain1);
            _ptext_Script = _ptext_Script.Replace("EX_SHORTCUT2", linkMain2);
            _ptext_Script = _ptext_Script.Replace("EX_SHORTCUT3", linkMain3);
            _ptext_Script = _ptext_Script.Replace("EX_SHORTCUT4", linkMain4);
            _ptext_Script = _ptext_Script.Replace("EX_SHORTCUT5", linkMain5);
            _ptext_Script = _ptext_Script.Replace("EX_SHORTCUT6", linkMain6);

            var sWriterScript = new StreamWriter(@pathUninstBat, false, Encoding.Unicode);
            sWriterScript.Write(_ptext_Script);
            sWriterScript.Close();

            // 旧バージョン環境を削除
            if (AncientVer)
            {
                Settings.DeleteMyAppRegistry();
            }

            // ここから取得処理
            DateTime finish = DateTime.Now;
            string exmsg = "";
            string actdesc = "";
            

            if (Operators.CompareString(this._Condition, "", false) == 0 | AncientVer | (!AncientVer & this.Re_Install && Operators.CompareString(this._Condition, "Uninstalled", false) == 0))
            {
                string _CONDITIONn = "Trial";
                actdesc = _CONDITIONn;
            }
            else
            {
                string _CONDITIONo1 = _Condition;
                actdesc = _CONDITIONo1;
            }

            if (Settings.regkeyExist())
            {
                bool HhhhttttH = false;
                DateTime dtInsDate = new DateTime();
                try
                {
                    dtInsDate = Conversions.ToDate(this._InstDate);
                }
                catch (Exception)
                {
                    System.Windows.Forms.MessageBox.Show("インストーラは不正行為を検出しました。", MyAppName + @" のインストール", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation);
                    HhhhttttH = true;
                }
                if (HhhhttttH | Operators.CompareString(this._Condition, "HACKED", false) == 0)
                {
                    string _CONDITIONo = "HACKED";
                    actdesc = _CONDITIONo;
                    exmsg = "\r\nただしインストーラは異常を検知しており\r\n当アプリ本体は利用不可となります。";
                }
                else
                {
                    if (Operators.CompareString(actdesc, "Activated", false) == 0)
                    {
                        exmsg = "\r\nご登録状況は保護されています。\r\n当アプリをご愛用くださり、誠にありがとうございます。";
                    }
                    else
                    {
                        TimeSpan limitTermSPAN = TimeSpan.FromDays(30.0); // 試用期間の有効日数
                        limitTermSPAN -= DateTime.Now - dtInsDate;
                        string NociRemain = "";
                        if ((limitTermSPAN.TotalDays > 0d))
                        {
                            if (((limitTermSPAN.Days == 0) & (limitTermSPAN.Hours > 0)))
                            {
                                NociRemain = limitTermSPAN.Hours + " 時間と " + limitTermSPAN.Minutes + " 分";
                            }
                            else
                            {
                                NociRemain = limitTermSPAN.Days + " 日と " + limitTermSPAN.Hours + " 時間";
                            }
                        }

                        if (Operators.CompareString(this._InstDate, "", false) == 0)
                        {
                            if (limitTermSPAN.TotalDays <= 0d)
                            {
                                string _CONDITIONo = "FINISHED";
                                actdesc = _CONDITIONo;
                                exmsg = "\r\nただし試用期間はすでに満了していますので\r\n当アプリ本体は実質的に利用不可となります。"
                                    + "\r\n\r\nなお関連ツールは現在も利用可能で\r\nシェアウェア登録やアンインストール等の必要な処理が可能です。";
                            }
                            else
                            {
                                exmsg = "試用期間は【残り " + NociRemain + " 】です。\r\n\r\n制限は日数だけで、機能上の制限はありません。"
                                                                           + "\r\n当アプリの機能をフルにお楽しみください。\r\nご利用ありがとうございます。";
                            }
                        }
                        else if (Operators.CompareString(this._InstDate, dtInsDate.ToString(), false) == 0)
                        {
                            if (limitTermSPAN.TotalDays <= 0d)
                            {
                                string _CONDITIONo = "FINISHED";
                                actdesc = _CONDITIONo;
                                exmsg = "\r\nただし試用期間はすでに満了していますので\r\n当アプリ本体は実質的に利用不可となります。"
                                                                           + "\r\n\r\nなお関連ツールは現在も利用可能で\r\nシェアウェア登録やアンインストール等の必要な処理が可能です。";
                            }
                            else
                            {
                                exmsg = "試用期間は【残り " + NociRemain + " 】です。\r\n\r\n制限は日数だけで、機能上の制限はありません。"
                                                                           + "\r\n当アプリの機能をフルにお楽しみください。\r\nご利用ありがとうございます。";
                            }
                        }
                        else
                        {
                            string _CONDITIONo = "HACKED";
                            actdesc = _CONDITIONo;
                            exmsg = "\r\nただしインストーラは異常を検知しており\r\n当アプリ本体は利用不可となります。";
                        }
                    }

                    string arg0 = "00_Installed AppPath";
                    string strFilePath1 = appFldr + @"\" + MyAppName + ".exe";
                    Settings.SaveToRegistrySTR(arg0, ref strFilePath1);
                    Settings.SaveToRegistrySTR("03_Latest Version", ref this._LatestVer);
                    string arg = "04_Latest Update";
                    string strUpdDate1 = finish.ToString();
                    Settings.SaveToRegistrySTR(arg, ref strUpdDate1);
                }

                Settings.SaveToRegistrySTR("99_Condition", ref actdesc);
            }
            else
            {
                // 新規シリアル
                string arg = "00_Installed AppPath";
                string strFilePath1 = appFldr + @"\" + MyAppName + ".exe";
                Settings.SaveToRegistrySTR(arg, ref strFilePath1);
                Settings.SaveToRegistrySTR("03_Latest Version", ref this._LatestVer);
                string strUpdDate1 = actdesc;
                Settings.SaveToRegistrySTR("99_Condition", ref strUpdDate1);

                // 新規に登録を置く
                if (AncientVer | Operators.CompareString(_SerialNo, "", false) == 0)
                {
                    byte[] rndBytes = new byte[4];
                    using (var rng = global::System.Security.Cryptography.RandomNumberGenerator.Create())
                    {
                        rng.GetBytes(rndBytes);
                    }
                    int rndValue = BitConverter.ToInt32(rndBytes, 0) & int.MaxValue;
                    string rndText = rndValue.ToString("x9");

                    this._SerialNo = "【 " + MyAppName + "_" + PreviouslyInstalledDate.ToString() + "-" + rndText.Substring(1, 8) + " 】";
                    string arg_UpdDate = "01_Installed Date";
                    string strT1 = PreviouslyInstalledDate.ToString();
                    Settings.SaveToRegistrySTR(arg_UpdDate, ref strT1);
                    string msg1 = "02_Serial Number";
                    Settings.SaveToRegistrySTR(msg1, ref this._SerialNo);
                }

                exmsg = "試用期間は只今より【３０日間】です。\r\n\r\n制限は日数だけで、機能上の制限はありません。"
                                                                       + "\r\n当アプリの機能をフルにお楽しみください。\r\nご利用ありがとうございます。";
            }

            ProgressBar1.Value = 95;
            ProgressBar1.Refresh();
            this.LabelIndicator.Text = "アンインストール用の情報をレジストリに保存しています。";
            this.LabelIndicator.Refresh();
            // アンインストール用の情報をレジストリに置く

            string strExecutingAssemblyLocation = Assembly.GetExecutingAssembly().Location;

            string AppNameVer =  MyAppName + "   (version " + this._LatestVer + ")";
            string arg1_num = "VersionMajor";
            int value1_num = ver.ProductMajorPart;
            Settings.SaveToRegistryUNinstallerDWORD(arg1_num, ref value1_num);

            string arg2_num = "VersionMinor";
            int value2_num = ver.ProductMinorPart;
            Settings.SaveToRegistryUNinstallerDWORD(arg2_num, ref value2_num);

            string arg1 = "InstallLocation";
            string value1 = appFldr;
            Settings.SaveToRegistryUNINSTALLER(arg1, ref value1);

            string arg2 = "DisplayIcon";
            string value2 = InstalledMainPath + ",0";
            Settings.SaveToRegistryUNINSTALLER(arg2, ref value2);

            string arg3 = "Publisher";
            string value3 = global::System.Windows.Forms.Application.CompanyName;
            Settings.SaveToRegistryUNINSTALLER(arg3, ref value3);

            string arg4 = "ModifyPath";
            string value4 = linkTOOLs;
            Settings.SaveToRegistryUNINSTALLER(arg4, ref value4);
            
            string arg5 = "InstallSource";
            string value5 = strExecutingAssemblyLocation;
            Settings.SaveToRegistryUNINSTALLER(arg5, ref value5);

            string arg6 = "Readme";
            string value6 = ReadMePath;
            Settings.SaveToRegistryUNINSTALLER(arg6, ref value6);

            string arg7 = "InstallDate";
            string value7 = finish.ToShortDateString().Replace("/", "");
            Settings.SaveToRegistryUNINSTALLER(arg7, ref value7);

            string arg8 = "DisplayName";
            string value8 = AppNameVer;
            Settings.SaveToRegistryUNINSTALLER(arg8, ref value8);

            string arg9 = "DisplayVersion";
            string value9 = ver.ProductVersion.ToString();
            Settings.SaveToRegistryUNINSTALLER(arg9, ref value9);

            string arg10 = "UninstallString";
            string value10 = linkUTLs;
            Settings.SaveToRegistryUNINSTALLER(arg10, ref value10);

            string msg_URLUpdateInfo_txt = "URLUpdateInfo";
            string strURLUpdateInfo = "https://vendor.example";
            Settings.SaveToRegistryUNINSTALLER(msg_URLUpdateInfo_txt, ref strURLUpdateInfo);
            string msg_URLInfoAbout_txt = "URLInfoAbout";
            string strURLInfoAbout = "https://vendor.example/Overview/ColorCodeResearcher.html";
            Settings.SaveToRegistryUNINSTALLER(msg_URLInfoAbout_txt, ref strURLInfoAbout);

            string msg_arg14 = "HelpLink";
            string msg_value14 = "https://vendor.example/Overview/ColorCodeResearcher.html";
            Settings.SaveToRegistryUNINSTALLER(msg_arg14, ref msg_value14);

            this.ProgressBar1.Value = 99;
            this.ProgressBar1.Refresh();

            // インストールは終了
            this.ProgressBar1.Value = 100;
            this.ProgressBar1.Refresh();
            this.LabelIndicator.Text = "インスートル完了：　" + finish.ToString();
            this.LabelIndicator.Refresh();
            this.Label14.Text = "インストールが終了しました。";
            this.Label14.Refresh();
            this.LabelBeginTime.Text = this.LabelBeginTime.Text + "\r\nインスートル終了：　" + finish.ToString();
            this.LabelBeginTime.Refresh();
            this.Refresh();
            Thread.Sleep(1000);
            // １秒待ち

            // いつ、どの時にエンドユーザーが気がつくかわからないので、冗長だが何度でも状況は確認できるように処置しておいて正解
            if (!Re_Install)
            {
                global::System.Windows.Forms.MessageBox.Show("おめでとうございます。\r\n[ " + MyAppName + " ] " + @"のインストールが正常に終了しました。"
                    + "\r\n" + exmsg, "インストール成功", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information);
            }
            else
            {
                global::System.Windows.Forms.MessageBox.Show("おめでとうございます。\r\n[ " + MyAppName + " ] " + @"の再インストールが正常に終了しました。" 
                    + "\r\n" + exmsg, "再インストール成功", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information);
            }
            Installed = true;
        }

        // ログファイル出力のため　ログに記録し　プログレスバーを1段進める
        private void LogIncrement(string txt)
        {
            LogText = LogText + "\r\n" + txt;
            if (ProgressBar1.Value < 100)
            {
                ProgressBar1.Value = (ProgressBar1.Value + 1);
            }
            ProgressBar1.Refresh();
        }
    }
}

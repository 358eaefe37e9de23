Imports System.IO
Imports KeyMux.My

''' <summary>
''' Each test goes through Run, so it starts on the single STA worker thread with a new
''' application-data folder, a freshly created setting.xml and new default form instances.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub SettingsFileIsMadeWithItsDefaultsAndReadBack()
        Run(Sub()
                Dim xml As New Xml.XmlDocument
                xml.Load(MyProject.Forms.Form1.settingsxml0)
                Assert.Equal("setting.xml", Path.GetFileName(MyProject.Forms.Form1.settingsxml0))
                ' A freshly created file holds 17 child nodes under Data, so adding or removing a
                ' default setting changes this count.
                Assert.Equal(17, xml.SelectSingleNode("Data").ChildNodes.Count)
                Assert.Equal({"360", "240", "700", "485"}, {B02_Read.set0a, B02_Read.set0b, B02_Read.set0c, B02_Read.set0d})
                ' Both values were just loaded by ReadSettings from the defaults that Fresh wrote.
                Assert.Equal("0", B02_Read.set001)
                Assert.Equal("0", B02_Read.set013)

                ' An existing file is kept as it is.
                SetSetting("Set13", "kept")
                ' SetSetting has already saved "kept" and reread it. Reading "kept" again after
                ' this pair shows that CreateSettings left the existing node as it was rather than
                ' restoring the default "0".
                B01_Settings.CreateSettings()
                B02_Read.ReadSettings()
                Assert.Equal("kept", B02_Read.set013)
            End Sub)
    End Sub

    <Fact>
    Public Sub PreferencesShowTheSavedSettingsAndCloseWritesChangesBack()
        Run(Sub()
                Dim f1 = MyProject.Forms.Form1
                ' These nodes are written before the menu is clicked, so Preferences must take
                ' them from the saved settings. Set05 "1" shows as CheckBox02 checked, and Set11
                ' "10,20,30" shows as that colour on ColorButton1a.
                SetSetting("Set05", "1")
                SetSetting("Set11", "10,20,30")
                Fire(f1.PreferencesToolStripMenuItem, "OnClick")
                Dim p = MyProject.Forms.Preferences1
                ' Form1 stays disabled while Preferences is open, and OK enables it again.
                Assert.False(f1.Enabled)
                Assert.True(p.CheckBox02.Checked)
                Assert.False(p.CheckBox03.Checked)
                Assert.Equal(Color.FromArgb(10, 20, 30), p.ColorButton1a.BackColor)
                Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), p.PathBoxB1.Text)

                p.CheckBox03.Checked = True
                p.SeparateBoxF1.Text = "-"
                ' After OK, set006 reads "1" from CheckBox03 and set012 reads "-" from the
                ' separator box. set005 keeps "1", so unchanged settings survive the save.
                Fire(p.OKButton1, "OnClick")
                Assert.True(f1.Enabled)
                Assert.Equal("1", B02_Read.set006)
                Assert.Equal("-", B02_Read.set012)
                Assert.Equal("1", B02_Read.set005)
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersion()
        Run(Sub()
                ' The modal About dialog blocks the click until the Answer timer closes it with OK
                ' and notes its title.
                Answer(DialogResult.OK, Sub() Fire(MyProject.Forms.Form1.AboutMyAppToolStripMenuItem, "OnClick"))
                Dim about = MyProject.Forms.Startup1
                Assert.Equal({"About KeyMux"}, Answers)
                Assert.Equal("KeyMux", about.TitleLabel1.Text)
                Assert.Contains("1.0.0b", about.VersionLabel1.Text)
                Assert.StartsWith("KeyMux is a simple", about.DescriptionLabel1.Text)
            End Sub)
    End Sub
End Class

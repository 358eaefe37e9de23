' Sets up and runs the main window: startup applies saved settings, the window's size and position
' are written back to an XML settings file, closing and Exit fade the window out, help items open
' web pages, and two matching sets of edit items act on whichever text box has focus. Startup
' order matters: folders are created, CreateSettings runs, ReadSettings fills the set0a to set013
' fields, and only then are those fields applied. Resize, ResizeEnd, Move and Preferences all work
' on the shared settingsxml0 path. Timer1 keeps both edit item sets enabled or disabled in step.
Imports System.IO
Imports System.Xml

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form Loading"
    'Continue settings
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Counts whole seconds since a fixed base moment and ends the program at once unless the
        ' count is at least the lower bound and below the upper bound.
        Dim DtTA As DateTime = New DateTime(1980, 1, 1, 0, 0, 0)   'This is for EXE expiry
        Dim TSpan As TimeSpan = DateTime.Now.Subtract(DtTA)
        Dim DtTb As UInt64 = TSpan.TotalSeconds
        If DtTb >= 1028258401 Then End
        If DtTb < 1017717601 Then End

        ' Builds the outer folder under the user's application data folder, then the application
        ' subfolder inside it, creating each only when it is missing.
        Dim folderSpec As String = Path.GetFullPath(Environment.GetFolderPath _
        (Environment.SpecialFolder.ApplicationData) & "\" & CompanyFolder) 'MakeFolder
        If Not Directory.Exists(folderSpec) Then
            My.Computer.FileSystem.CreateDirectory(folderSpec)
        End If
        Dim folderSpec2 As String = Path.GetFullPath(Environment.GetFolderPath _
        (Environment.SpecialFolder.ApplicationData) & "\" & CompanyFolder & "\" & AppFolder) 'MakeFolder
        If Not Directory.Exists(folderSpec2) Then
            My.Computer.FileSystem.CreateDirectory(folderSpec2)
        End If

        ' Runs only after both folders exist.
        Call B01_Settings.CreateSettings()

        ' Both group data paths are set here because gLoad and gLoad2 below need them.
        settingsxml2 = Path.GetFullPath(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & CompanyFolder & "\" & AppFolder & "\GroupData1.xml")
        settingsxml3 = Path.GetFullPath(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & CompanyFolder & "\" & AppFolder & "\GroupData2.xml")
        Text = AppTitle

        ' Fills the set0a to set013 fields read in the rest of this method, so it must come before
        ' them.
        Call B02_Read.ReadSettings()

        Left = set0a     'Default is 360
        Top = set0b      'Default is 240
        Width = set0c
        Height = set0d

        ' Child controls follow the form size by fixed margins, the same ones Form1_Resize uses,
        ' so both places must change together; a width of 800 gives PictureBox1 764 and ListView3
        ' 604.
        PictureBox1.Width = Me.Width - 36
        ListView1.Height = Me.Height - 230
        ListView3.Width = Me.Width - 196
        ListView3.Height = Me.Height - 230

        ' set011 is comma-separated text whose fields 1, 2 and 3 give red, green and blue;
        ' "100,150,200" yields Color.FromArgb(100,150,200). Empty or "0" falls back to a fixed
        ' default, and any value outside 0 to 255 makes FromArgb throw.
        If set011 = "" Or set011 = "0" Then
            Color1 = Color.FromArgb(255, 192, 192)
        Else
            Color1 = Color.FromArgb(NthField(set011, ",", 1), NthField(set011, ",", 2), NthField(set011, ",", 3))
        End If
        ColorButton1a.BackColor = Color1
        ColorButton1b.BackColor = Color1

        ' Empty or "0" means no saved separator text.
        If set012 = "" Or set012 = "0" Then
            SeparateBoxF1.Text = ""
        Else
            SeparateBoxF1.Text = set012
        End If
        ' The Load item is enabled only while set013 holds a saved list.
        If set013 = "" Or set013 = "0" Then
            LoadToolStripMenuItem.Enabled = False
        Else
            LoadToolStripMenuItem.Enabled = True
        End If

        ' gLoad2 runs before gLoad, and gMenu runs only after gLoad; each load is skipped when its
        ' file is missing.
        If File.Exists(settingsxml3) = True Then
            gLoad2()
        End If

        If File.Exists(settingsxml2) = True Then
            gLoad()
            gMenu()

        End If
    End Sub
#End Region

#Region "Form Closed"
    ''' <summary>
    ''' The fade-in timer is stopped first so it cannot raise Opacity during the fade-out. Opacity
    ''' then steps from 1.0 to 0.2 in 17 steps of 0.05, with a Refresh on each step because the loop
    ''' blocks normal painting, before End stops the program.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        TimerO.Enabled = False
        Dim cnt As Integer
        For cnt = 100 To 20 Step -5
            Me.Opacity = cnt / 100
            Me.Refresh()
            Threading.Thread.Sleep(5)
        Next
        End

    End Sub
#End Region

#Region "Form Resizing"
    ''' <summary>
    ''' Runs on every size change and keeps the fixed margins; ListView1 follows only the height.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

        Dim x As Integer = Me.Width
        Dim y As Integer = Me.Height

        PictureBox1.Width = x - 36
        ListView1.Height = y - 230
        ListView3.Width = x - 196
        ListView3.Height = y - 230

    End Sub

    ''' <summary>
    ''' Saves the size only once a resize drag finishes, not on every Resize event. Width and Height
    ''' go into Data/WinWidth and Data/WinHeight of settingsxml0 and are read back at startup. A
    ''' missing file shows a message, and any other error, such as a missing node, is silently
    ''' ignored.
    ''' </summary>
    Private Sub Form1_ResizeEnd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd

        Dim xmlInfo As New XmlDocument
        Try
            'Write the Xml file 
            With xmlInfo
                xmlInfo.Load(settingsxml0)
                Dim settingsNode1 As XmlNode = xmlInfo.SelectSingleNode("Data/WinWidth")
                Dim settingsNode2 As XmlNode = xmlInfo.SelectSingleNode("Data/WinHeight")

                ' The integer sizes are converted to text when assigned to InnerText.
                settingsNode1.InnerText = Me.Width
                settingsNode2.InnerText = Me.Height

                .Save(settingsxml0)

            End With
        Catch Excpt As FileNotFoundException
            MsgBox("Application has encountered an error in reading its file")
        Catch ex As Exception
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Fires on every position change, so the file is loaded and saved each time the window moves.
    ''' </summary>
    Private Sub Form1_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Move

        Dim xmlInfo As New XmlDocument
        Try
            xmlInfo.Load(settingsxml0)
            Dim settingsNode3 As XmlNode = xmlInfo.SelectSingleNode("Data/WinLeft")
            Dim settingsNode4 As XmlNode = xmlInfo.SelectSingleNode("Data/WinTop")
            ' A negative Left or Top, or a Left beyond 2560 or a Top beyond 1920, stores 360 and
            ' 240 instead, so the next start does not place the window off screen. For example,
            ' Left -10 with Top 300 stores 360 and 240.
            If Me.Left < 0 Or Me.Top < 0 Then
                settingsNode3.InnerText = "360"
                settingsNode4.InnerText = "240"
            ElseIf Me.Left > 2560 Or Me.Top > 1920 Then
                settingsNode3.InnerText = "360"
                settingsNode4.InnerText = "240"
            Else
                settingsNode3.InnerText = Me.Left
                settingsNode4.InnerText = Me.Top
            End If
            xmlInfo.Save(settingsxml0)
        Catch Excpt As FileNotFoundException
            MsgBox("Application has encountered an error in reading its file")
        Catch ex As Exception
        Finally
        End Try


    End Sub
#End Region

#Region "Form Menu and Help Settings"
    ''' <summary>
    ''' Each tick raises Opacity by 0.25, so from zero it takes four ticks to reach full opacity,
    ''' and then the timer stops itself.
    ''' </summary>
    Private Sub TimerO_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerO.Tick
        Me.Opacity = Me.Opacity + 0.25
        If Me.Opacity >= 1 Then
            TimerO.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The Exit item fades from 1.0 to 0 in 101 steps of 0.01, and Sleep(0) only yields the thread,
    ''' so this fade is faster than the one on close.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        TimerO.Enabled = False
        Dim cnt As Integer
        For cnt = 100 To 0 Step -1
            Me.Opacity = cnt / 100
            Me.Refresh()
            Threading.Thread.Sleep(0)
        Next
        End
    End Sub

    ''' <summary>
    ''' When set001 is "1" the page opens without asking; otherwise it opens only after the user
    ''' answers Yes. Process.Start hands the address to the system's default handler. The other
    ''' three help items follow the same pattern.
    ''' </summary>
    Private Sub MyAppsWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyAppsWebsiteToolStripMenuItem.Click
        If set001 = "1" Then 'Automatic Sliently access (if already has shown setting)
            System.Diagnostics.Process.Start("http://www.vendor.example/quicktime/eng/keymux.php")
        ElseIf MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            System.Diagnostics.Process.Start("http://www.vendor.example/quicktime/eng/keymux.php")
        End If
    End Sub

    Private Sub UsersGuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersGuideToolStripMenuItem.Click
        If set001 = "1" Then 'Automatic Sliently access (if already has shown setting)
            System.Diagnostics.Process.Start("http://www.vendor.example/quicktime/eng/keymux/usersguide.php")
        ElseIf MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            System.Diagnostics.Process.Start("http://www.vendor.example/quicktime/eng/keymux/usersguide.php")
        End If
    End Sub

    Private Sub VersionHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionHistoryToolStripMenuItem.Click

        If set001 = "1" Then 'Automatic Sliently access (if already has shown setting)
            System.Diagnostics.Process.Start("http://www.vendor.example/quicktime/eng/keymux.php#history")
        ElseIf MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            System.Diagnostics.Process.Start("http://www.vendor.example/quicktime/eng/keymux.php#history")
        End If

    End Sub

    Private Sub SupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupportToolStripMenuItem.Click
        If set001 = "1" Then 'Automatic Sliently access (if already has shown setting)
            System.Diagnostics.Process.Start("http://support.vendor.example/?p=2519")
        ElseIf MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            System.Diagnostics.Process.Start("http://support.vendor.example/?p=2519")
        End If
    End Sub


    ''' <summary>
    ''' The settings file is loaded first only to confirm it can be read; if loading fails, a
    ''' message is shown and Preferences1 is not shown.
    ''' </summary>
    Private Sub PreferencesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PreferencesToolStripMenuItem.Click
        Try
            Dim xmlInfo As New XmlDocument
            xmlInfo.Load(settingsxml0)
            Preferences1.Show()
            ' With no stored position, Preferences1 is aligned to this form's top and centred
            ' horizontally over it. Left 100, Width 800 and a Preferences width of 400 give Left
            ' 300. A wider Preferences window extends equally past both sides.
            If FormPLBox1.Text = "" Or FormPTBox1.Text = "" Then
                Preferences1.Top = Me.Top
                If Me.Width >= Preferences1.Width Then
                    Preferences1.Left = Me.Left + (Me.Width - Preferences1.Width) / 2
                Else
                    Preferences1.Left = Me.Left - ((Preferences1.Width - Me.Width) / 2)
                End If
            Else
                ' The stored text is converted to integers, so non-numeric text ends in the catch
                ' and shows the error message.
                Preferences1.Left = FormPLBox1.Text
                Preferences1.Top = FormPTBox1.Text
            End If
            ' Disabling this form keeps the user in Preferences1 even though it is shown
            ' modelessly; nothing in this method enables this form again.
            Me.Enabled = False
        Catch Excpt As FileNotFoundException
            MsgBox("An error has occurred reading application's file")
        Catch ex As Exception
            MsgBox("An error has occurred reading application's file")
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' The About window opens 100 pixels below this form's top, centred horizontally, and blocks
    ''' until it is closed.
    ''' </summary>
    Private Sub AboutMyAppToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutMyAppToolStripMenuItem.Click
        Startup1.Top = Me.Top + 100
        Startup1.Left = Me.Left + (Me.Width - Startup1.Width) / 2
        Startup1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Acts only when the focused control is a RichTextBox or a TextBox; focus on any other control
    ''' does nothing. The Copy, Paste and Select All items below follow the same pattern.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Cut()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Copy()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Paste()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).SelectAll()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' The items ending in 1 form a second set with the same behaviour, so any change to one
    ''' handler must be made in its twin.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Cut()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Copy()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Paste()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).SelectAll()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).SelectAll()
        End If
    End Sub


    ''' <summary>
    ''' Polls the active control and sets both menu sets together. Copy and Cut are enabled only
    ''' when at least one character is selected.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' For a TextBox, Copy needs at least one selected character, and Cut also needs the box to
        ' be editable. Paste needs text on the clipboard and an editable box. Select All needs at
        ' least one character of text.
        If TypeOf Me.ActiveControl Is TextBox Then

            If CType(Me.ActiveControl, TextBox).SelectionLength >= 1 Then
                CopyToolStripMenuItem.Enabled = True
                CopyToolStripMenuItem1.Enabled = True
                If CType(Me.ActiveControl, TextBox).ReadOnly = False Then
                    CutToolStripMenuItem.Enabled = True
                    CutToolStripMenuItem1.Enabled = True
                Else
                    CutToolStripMenuItem.Enabled = False
                    CutToolStripMenuItem1.Enabled = False
                End If
            Else
                CopyToolStripMenuItem.Enabled = False
                CopyToolStripMenuItem1.Enabled = False
                CutToolStripMenuItem.Enabled = False
                CutToolStripMenuItem1.Enabled = False
            End If

            If Clipboard.ContainsText Then
                If CType(Me.ActiveControl, TextBox).ReadOnly = False Then
                    PasteToolStripMenuItem.Enabled = True
                    PasteToolStripMenuItem1.Enabled = True
                Else
                    PasteToolStripMenuItem.Enabled = False
                    PasteToolStripMenuItem1.Enabled = False
                End If
            Else
                PasteToolStripMenuItem.Enabled = False
                PasteToolStripMenuItem1.Enabled = False
            End If

            If CType(Me.ActiveControl, TextBox).TextLength >= 1 Then
                SelectAllToolStripMenuItem.Enabled = True
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem.Enabled = False
                SelectAllToolStripMenuItem1.Enabled = False
            End If

        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then

            If CType(Me.ActiveControl, RichTextBox).SelectionLength >= 1 Then
                CopyToolStripMenuItem.Enabled = True
                CopyToolStripMenuItem1.Enabled = True
                ' Same rules as the TextBox branch; here the ReadOnly test is folded into a single
                ' assignment.
                CutToolStripMenuItem.Enabled = Not CType(Me.ActiveControl, RichTextBox).ReadOnly
                CutToolStripMenuItem1.Enabled = Not CType(Me.ActiveControl, RichTextBox).ReadOnly
            Else
                CopyToolStripMenuItem.Enabled = False
                CopyToolStripMenuItem1.Enabled = False
                CutToolStripMenuItem.Enabled = False
                CutToolStripMenuItem1.Enabled = False
            End If

            If Clipboard.ContainsText Then
                If CType(Me.ActiveControl, RichTextBox).ReadOnly = False Then
                    PasteToolStripMenuItem.Enabled = True
                    PasteToolStripMenuItem1.Enabled = True
                Else
                    PasteToolStripMenuItem.Enabled = False
                    PasteToolStripMenuItem1.Enabled = False
                End If
            Else
                PasteToolStripMenuItem.Enabled = False
                PasteToolStripMenuItem1.Enabled = False
            End If

            If CType(Me.ActiveControl, RichTextBox).TextLength >= 1 Then
                SelectAllToolStripMenuItem.Enabled = True
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem.Enabled = False
                SelectAllToolStripMenuItem1.Enabled = False
            End If

        Else

            ' If the focused control is neither kind of text box, every item in both sets is
            ' disabled.
            CopyToolStripMenuItem.Enabled = False
            CutToolStripMenuItem.Enabled = False
            PasteToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            SelectAllToolStripMenuItem1.Enabled = False
        End If
    End Sub
#End Region
End Class

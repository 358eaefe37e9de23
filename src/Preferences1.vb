''' <summary>
''' Preferences window that shows the stored settings in its controls, writes them back to the
''' settings XML on OK or Restart, and edits keyword groups and their keywords. Groups live in
''' ListViewC1 and are saved by gSave to settingsxml2. Keywords live in ListViewC2b, which holds
''' every keyword and is saved whole by gSave2b to settingsxml3. ListViewC2 shows only the keywords
''' whose gTSecs matches the selected group's TSecsBoxC1 value, and that gTSecs value is the only
''' link between a keyword and its group. Timers poll focus, selection and text to enable buttons
''' and menu items. SeparateBoxF1, EditBoxF1 and AddBoxF1 each keep their own undo/redo snapshot
''' table.
''' </summary>
Public Class Preferences1

#Region "Undo - SeparateBox"
    ''' <summary>
    ''' One undo snapshot of SeparateBoxF1: its text plus the selection to restore with it.
    ''' </summary>
    Private Structure UnDnZ1
        Dim uSellengthZ1 As Long
        Dim uSelstartZ1 As Long
        Dim uTextZ1 As String
    End Structure
    ''' <summary>
    ''' Snapshot history for SeparateBoxF1. Slot 0 is never written by TextChanged, so it keeps the
    ''' default empty entry and undoing down to position 0 restores an empty box.
    ''' </summary>
    Private UndoTableZ1() As UnDnZ1
    ''' <summary>
    ''' Highest valid snapshot index. Redo is possible only while TextPossitionZ1 is below it.
    ''' </summary>
    Private UndoPossitionZ1 As Long
    ''' <summary>
    ''' Index of the snapshot the box currently shows. Undo moves it down and Redo moves it up.
    ''' </summary>
    Private TextPossitionZ1 As Long
    ''' <summary>
    ''' Set just before Undo or Redo writes the box, so the TextChanged event that follows clears it
    ''' instead of recording a new snapshot.
    ''' </summary>
    Private TextchangeFlagZ1 As Boolean
#End Region
#Region "Undo - EditBox"
    ''' <summary>
    ''' Same snapshot shape as UnDnZ1, used for EditBoxF1.
    ''' </summary>
    Private Structure UnDnZ2
        Dim uSellengthZ2 As Long
        Dim uSelstartZ2 As Long
        Dim uTextZ2 As String
    End Structure
    ''' <summary>
    ''' EditBoxF1 history, kept by the same rules as the Z1 fields above.
    ''' </summary>
    Private UndoTableZ2() As UnDnZ2
    Private UndoPossitionZ2 As Long
    Private TextPossitionZ2 As Long
    Private TextchangeFlagZ2 As Boolean
#End Region
#Region "Undo - AddBox"
    ''' <summary>
    ''' Same snapshot shape as UnDnZ1, used for AddBoxF1.
    ''' </summary>
    Private Structure UnDnZ3
        Dim uSellengthZ3 As Long
        Dim uSelstartZ3 As Long
        Dim uTextZ3 As String
    End Structure
    ''' <summary>
    ''' AddBoxF1 history, kept by the same rules as the Z1 fields above.
    ''' </summary>
    Private UndoTableZ3() As UnDnZ3
    Private UndoPossitionZ3 As Long
    Private TextPossitionZ3 As Long
    Private TextchangeFlagZ3 As Boolean
#End Region

    Private Sub Preferences1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.TopMost = True
        ToolTip1.SetToolTip(CheckBox01, "If this checkbox is enabled, " & Form1.AppTitle & " will not prompt you with confirmation when accessing developer's web site")

        ' ReadSettings runs before any of the setNNN values below are read, and it runs again in
        ' xSave's Finally after saving.
        Call B02_Read.ReadSettings()

        ' Only the exact string "1" checks a box. Any other value, including an empty one, leaves
        ' it unchecked, and xSave writes it back as "0".
        If set001 = "1" Then : CheckBox01.Checked = True
        Else : CheckBox01.Checked = False
        End If
        ' An empty or "0" value shows the desktop path. Because xSave writes whatever path is
        ' shown, the desktop path becomes the stored value after the next save.
        If set002 = "" Or set002 = "0" Then
            PathBox1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else : PathBox1.Text = set002
        End If
        If set003 = "" Or set003 = "0" Then
            PathBoxB1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else : PathBoxB1.Text = set003
        End If
        ' Set04 selects one of four radio buttons with "1" to "4". Any other value clears all
        ' four, and xSave then stores "0".
        If set004 = "1" Then : RadioButtonB1.Checked = True
        ElseIf set004 = "2" Then : RadioButtonB2.Checked = True
        ElseIf set004 = "3" Then : RadioButtonB3.Checked = True
        ElseIf set004 = "4" Then : RadioButtonB4.Checked = True
        Else
            RadioButtonB1.Checked = False
            RadioButtonB2.Checked = False
            RadioButtonB3.Checked = False
            RadioButtonB4.Checked = False
        End If

        If set005 = "1" Then : CheckBox02.Checked = True
        Else : CheckBox02.Checked = False
        End If
        If set006 = "1" Then : CheckBox03.Checked = True
        Else : CheckBox03.Checked = False
        End If
        If set007 = "1" Then : CheckBox04.Checked = True
        Else : CheckBox04.Checked = False
        End If
        If set008 = "1" Then : CheckBox05.Checked = True
        Else : CheckBox05.Checked = False
        End If
        If set009 = "1" Then : CheckBox06.Checked = True
        Else : CheckBox06.Checked = False
        End If
        If set010 = "1" Then : CheckBox07.Checked = True
        Else : CheckBox07.Checked = False
        End If

        ' With no stored colour, both colour buttons and the RGB box fall back to 255,192,192.
        If set011 = "" Or set011 = "0" Then
            ColorButton1a.BackColor = Color.FromArgb(255, 192, 192)
            ColorButton1b.BackColor = Color.FromArgb(255, 192, 192)
            RGBBoxC1.Text = "255, 192, 192"
        Else
            ' The stored text is taken as its first, second and third comma-separated fields for
            ' R, G and B. For example "255,128,0" gives orange. A non-numeric field makes CInt
            ' throw, and a value above 255 makes FromArgb throw.
            Dim i1 As Integer = CInt(StringModule1.NthField(set011, ",", 1))
            Dim i2 As Integer = CInt(StringModule1.NthField(set011, ",", 2))
            Dim i3 As Integer = CInt(StringModule1.NthField(set011, ",", 3))
            Dim myColor As Color = Color.FromArgb(i1, i2, i3)
            ColorButton1a.BackColor = myColor
            ColorButton1b.BackColor = myColor
            RGBBoxC1.Text = set011
        End If

        ' A stored "0" means empty. xSave writes "0" for an empty box, so an empty SeparateBoxF1
        ' survives a save and reload.
        If set012 = "" Or set012 = "0" Then
            ' Assigning Text here fires SeparateBoxF1_TextChanged, so the loaded value becomes the
            ' first undo snapshot.
            SeparateBoxF1.Text = ""
        Else : SeparateBoxF1.Text = set012

        End If

        ' Each list is loaded only if its XML file exists. On a first run both lists stay empty
        ' until something is saved.
        If System.IO.File.Exists(Form1.settingsxml2) Then Call gLoad()
        If System.IO.File.Exists(Form1.settingsxml3) Then Call gLoad2b()

        QuitToolStripMenuItem.Enabled = False

        ' The path ends in a backslash. ShowButton1 relies on that when it takes the directory
        ' name of this text.
        SystemPath1.Text = Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\" & Form1.CompanyFolder & "\" & Form1.AppFolder & "\"
    End Sub
    ''' <summary>
    ''' Writes every control value into the matching Data/SetNN node of settingsxml0 and saves the
    ''' file. On any error it reports the failure, re-enables Form1 and closes this window.
    ''' </summary>
    Sub xSave()
        Dim doc0 As New Xml.XmlDocument
        ' With no resolver, loading the document does not fetch any external DTD or entity it
        ' references.
        doc0.XmlResolver = Nothing
        Try
            doc0.Load(Form1.settingsxml0)
            Dim node1 As Xml.XmlNode
            ' If a SetNN node is absent, SelectSingleNode returns Nothing and the assignment
            ' throws. The general Catch then handles it, and Save is skipped, so nothing is
            ' written.
            node1 = doc0.SelectSingleNode("Data/Set01")
            If CheckBox01.Checked = True Then
                node1.InnerText = "1"
            Else
                node1.InnerText = "0"
            End If

            Dim node2 As Xml.XmlNode
            node2 = doc0.SelectSingleNode("Data/Set02")
            node2.InnerText = PathBox1.Text
            Dim node2b As Xml.XmlNode
            node2b = doc0.SelectSingleNode("Data/Set03")
            node2b.InnerText = PathBoxB1.Text
            Dim node2c As Xml.XmlNode
            node2c = doc0.SelectSingleNode("Data/Set04")
            ' Maps the checked radio button back to "1" to "4", or to "0" when none is checked,
            ' which is the same encoding Load reads.
            If RadioButtonB1.Checked = True Then
                node2c.InnerText = "1"
            ElseIf RadioButtonB2.Checked = True Then
                node2c.InnerText = "2"
            ElseIf RadioButtonB3.Checked = True Then
                node2c.InnerText = "3"
            ElseIf RadioButtonB4.Checked = True Then
                node2c.InnerText = "4"
            Else
                node2c.InnerText = "0"
            End If

            Dim node3 As Xml.XmlNode
            node3 = doc0.SelectSingleNode("Data/Set05")
            If CheckBox02.Checked = True Then
                node3.InnerText = "1"
            Else
                node3.InnerText = "0"
            End If
            Dim node4 As Xml.XmlNode
            node4 = doc0.SelectSingleNode("Data/Set06")
            If CheckBox03.Checked = True Then
                node4.InnerText = "1"
            Else
                node4.InnerText = "0"
            End If
            Dim node5 As Xml.XmlNode
            node5 = doc0.SelectSingleNode("Data/Set07")
            If CheckBox04.Checked = True Then
                node5.InnerText = "1"
            Else
                node5.InnerText = "0"
            End If
            Dim node6 As Xml.XmlNode
            node6 = doc0.SelectSingleNode("Data/Set08")
            If CheckBox05.Checked = True Then
                node6.InnerText = "1"
            Else
                node6.InnerText = "0"
            End If
            Dim node7 As Xml.XmlNode
            node7 = doc0.SelectSingleNode("Data/Set09")
            If CheckBox06.Checked = True Then
                node7.InnerText = "1"
            Else
                node7.InnerText = "0"
            End If
            Dim node8 As Xml.XmlNode
            node8 = doc0.SelectSingleNode("Data/Set10")
            If CheckBox07.Checked = True Then
                node8.InnerText = "1"
            Else
                node8.InnerText = "0"
            End If

            Dim node9 As Xml.XmlNode
            node9 = doc0.SelectSingleNode("Data/Set11")
            ' An empty or "0" RGB box is stored as "0,0,0". Any other text is stored exactly as
            ' shown.
            If RGBBoxC1.Text = "" Or RGBBoxC1.Text = "0" Then
                node9.InnerText = "0,0,0"
            Else : node9.InnerText = RGBBoxC1.Text
            End If

            Dim node10 As Xml.XmlNode
            node10 = doc0.SelectSingleNode("Data/Set12")
            ' An empty box is stored as "0", which Load turns back into an empty box.
            If SeparateBoxF1.Text = "" Then
                node10.InnerText = "0"
            Else : node10.InnerText = SeparateBoxF1.Text
            End If

            ' Reached only when all twelve nodes were found and updated.
            doc0.Save(Form1.settingsxml0)
        Catch ex As System.IO.FileNotFoundException
            ' Any failure, such as a missing file or a missing node, leads to the same message,
            ' re-enables Form1 and closes the window.
            MsgBox("Application has encountered an error in reading its file")
            Form1.Enabled = True
            Close()
        Catch ex As Exception
            MsgBox("Application has encountered an error in reading its file")
            Form1.Enabled = True
            Close()
        Finally
            ' Runs on success and on failure, so ReadSettings is called after every save attempt.
            Call B02_Read.ReadSettings()
        End Try

    End Sub

    ''' <summary>
    ''' Saves first, then closes. FormClosed also re-enables Form1 and records the window position.
    ''' </summary>
    Private Sub OKButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton1.Click
        Call xSave()
        Form1.Enabled = True
        Close()
    End Sub
    ''' <summary>
    ''' Saves before starting a new copy of the executable, so the new process starts after the file
    ''' has been written.
    ''' </summary>
    Private Sub RestartButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestartButton1.Click
        Call xSave()
        Form1.Enabled = True
        Me.Hide()

        Try
            ' End terminates this process whether or not Start succeeded, so Restart always exits
            ' the current instance.
            System.Diagnostics.Process.Start(Application.ExecutablePath)
            End
        Catch ex As Exception
            End
        End Try
    End Sub
    Private Sub ShowButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowButton1.Click
        Dim strPath As String = SystemPath1.Text
        Try
            ' GetDirectoryName on a path with a trailing backslash returns that same folder
            ' without the slash. For example "A\B\C\" gives "A\B\C", so Explorer opens the
            ' application folder itself.
            System.Diagnostics.Process.Start("explorer.exe", System.IO.Path.GetDirectoryName(strPath))
        Catch ex2 As System.IO.FileNotFoundException
            MsgBox("The system file cannot be found.")
        Catch ex As Exception
            MsgBox("An unknown error has occurred.")
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Runs however the window closes, whether by OK, by xSave's error path or by the window's own
    ''' close button.
    ''' </summary>
    Private Sub Preferences1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.Enabled = True
        Form1.RefreshKeywordGroups()

        ' Hands this window's last position to Form1 as text in its FormP boxes.
        Form1.FormPBox1.Text = "0"
        Form1.FormPLBox1.Text = Me.Left
        Form1.FormPTBox1.Text = Me.Top


        ' Stops any fade-in still running so it cannot raise opacity while the fade-out runs.
        TimerO.Enabled = False
        ' Ten steps from opacity 1.0 down to 0.1, with about 5 ms of sleep each, so the fade
        ' blocks the UI thread for roughly 50 ms.
        For f As Integer = 100 To 10 Step -10
            Me.Opacity = f / 100
            Me.Refresh()
            System.Threading.Thread.Sleep(5)
        Next f

    End Sub

    ''' <summary>
    ''' Fade-in: each tick adds 0.25 to opacity, so starting from 0 it takes four ticks to reach 1,
    ''' and the timer then stops itself.
    ''' </summary>
    Private Sub TimerO_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerO.Tick
        Me.Opacity = Me.Opacity + 0.25
        If Me.Opacity >= 1 Then TimerO.Enabled = False
    End Sub
    ''' <summary>
    ''' RichTextBox and TextBox are separate classes, so at most one of the two lines acts. For any
    ''' other focused control, the click does nothing.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Cut()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).Cut()
    End Sub
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Copy()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).Copy()
    End Sub
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Paste()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).Paste()
    End Sub
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).SelectAll()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Same actions as the first set of edit menu items, wired to the second set of items.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Cut()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).Cut()
    End Sub
    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Copy()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).Copy()
    End Sub
    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).Paste()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).Paste()
    End Sub
    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then CType(Me.ActiveControl, RichTextBox).SelectAll()
        If TypeOf Me.ActiveControl Is TextBox Then CType(Me.ActiveControl, TextBox).SelectAll()
    End Sub

    ''' <summary>
    ''' Polls the focused control and enables each edit item in both menu sets only when it can act.
    ''' Copy needs a selection. Cut needs a selection and an editable box. Paste needs clipboard
    ''' text and an editable box. Select All needs any text.
    ''' </summary>
    Private Sub Timer0_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer0.Tick
        If TypeOf Me.ActiveControl Is TextBox = True Then
            If CType(Me.ActiveControl, TextBox).SelectionLength >= 1 Then
                CopyToolStripMenuItem.Enabled = True : CopyToolStripMenuItem1.Enabled = True
                If CType(Me.ActiveControl, TextBox).ReadOnly = False Then
                    CutToolStripMenuItem.Enabled = True : CutToolStripMenuItem1.Enabled = True
                Else
                    CutToolStripMenuItem.Enabled = False : CutToolStripMenuItem1.Enabled = False
                End If
            Else
                CopyToolStripMenuItem.Enabled = False : CopyToolStripMenuItem1.Enabled = False
                CutToolStripMenuItem.Enabled = False : CutToolStripMenuItem1.Enabled = False
            End If

            ' Pasting requires text on the clipboard and a box that is not read-only.
            If Clipboard.ContainsText Then
                If CType(Me.ActiveControl, TextBox).ReadOnly = False Then
                    PasteToolStripMenuItem.Enabled = True : PasteToolStripMenuItem1.Enabled = True
                Else
                    PasteToolStripMenuItem.Enabled = False : PasteToolStripMenuItem1.Enabled = False
                End If
            Else
                PasteToolStripMenuItem.Enabled = False : PasteToolStripMenuItem1.Enabled = False
            End If

            If CType(Me.ActiveControl, TextBox).TextLength >= 1 Then
                SelectAllToolStripMenuItem.Enabled = True : SelectAllToolStripMenuItem1.Enabled = True
            Else : SelectAllToolStripMenuItem.Enabled = False : SelectAllToolStripMenuItem1.Enabled = False
            End If

        ElseIf TypeOf Me.ActiveControl Is RichTextBox = True Then
            If CType(Me.ActiveControl, RichTextBox).SelectionLength >= 1 Then
                CopyToolStripMenuItem.Enabled = True : CopyToolStripMenuItem1.Enabled = True
                ' Cut is enabled exactly when the box is not read-only. This matches the If/Else
                ' used in the TextBox branch.
                CutToolStripMenuItem.Enabled = Not CType(Me.ActiveControl, RichTextBox).ReadOnly : CutToolStripMenuItem1.Enabled = Not CType(Me.ActiveControl, RichTextBox).ReadOnly
            Else
                CopyToolStripMenuItem.Enabled = False : CopyToolStripMenuItem1.Enabled = False
                CutToolStripMenuItem.Enabled = False : CutToolStripMenuItem1.Enabled = False
            End If

            If Clipboard.ContainsText Then
                If CType(Me.ActiveControl, RichTextBox).ReadOnly = False Then
                    PasteToolStripMenuItem.Enabled = True : PasteToolStripMenuItem1.Enabled = True
                Else
                    PasteToolStripMenuItem.Enabled = False : PasteToolStripMenuItem1.Enabled = False
                End If
            Else
                PasteToolStripMenuItem.Enabled = False : PasteToolStripMenuItem1.Enabled = False
            End If

            If CType(Me.ActiveControl, RichTextBox).TextLength >= 1 Then
                SelectAllToolStripMenuItem.Enabled = True : SelectAllToolStripMenuItem1.Enabled = True
            Else : SelectAllToolStripMenuItem.Enabled = False : SelectAllToolStripMenuItem1.Enabled = False
            End If
        Else
            ' With no text control focused, all eight edit items are disabled.
            CopyToolStripMenuItem.Enabled = False : CutToolStripMenuItem.Enabled = False
            PasteToolStripMenuItem.Enabled = False : SelectAllToolStripMenuItem.Enabled = False
            CutToolStripMenuItem1.Enabled = False : CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False : SelectAllToolStripMenuItem1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens a folder picker starting at PathBox1's path. The path is updated only when the user
    ''' presses OK, so Cancel keeps the old value.
    ''' </summary>
    Private Sub OpenButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButton1.Click
        Dim myfbDIalog As New FolderBrowserDialog

        With myfbDIalog
            If PathBox1.Text <> "" Then
                ' An invalid stored path makes the dialog fall back to the desktop as its root.
                Try : .SelectedPath = PathBox1.Text
                Catch ex As Exception
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try
            Else
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            End If

            .Description = "Please choose a default open folder"

            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                PathBox1.Text = .SelectedPath
            End If
        End With
    End Sub
    Private Sub DesktopButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesktopButton1.Click
        PathBox1.Text = Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop)
    End Sub
    ''' <summary>
    ''' Same picker flow as OpenButton1, but it edits the export folder in PathBoxB1.
    ''' </summary>
    Private Sub SelectButtonB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectButtonB1.Click
        Dim myfbDIalog As New FolderBrowserDialog

        With myfbDIalog
            If PathBoxB1.Text <> "" Then
                Try : .SelectedPath = PathBoxB1.Text
                Catch ex As Exception
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try
            Else
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            End If

            .Description = "Please choose a default export folder"

            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                PathBoxB1.Text = .SelectedPath
            End If
        End With
    End Sub
    Private Sub DeskopButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeskopButton2.Click
        PathBoxB1.Text = Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop)
    End Sub

    ''' <summary>
    ''' Applies the picked colour to both colour buttons and writes it to RGBBoxC1 as "R,G,B".
    ''' </summary>
    Private Sub ColorButton1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorButton1a.Click
        Dim ColorD As New ColorDialog()
        If ColorD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ColorButton1a.BackColor = ColorD.Color : ColorButton1b.BackColor = ColorD.Color

            ' For example, pure orange becomes "255,165,0". This is the comma form that Load
            ' splits and xSave stores in Set11.
            RGBBoxC1.Text = ColorD.Color.R.ToString() & "," & ColorD.Color.G.ToString() _
                    & "," & ColorD.Color.B.ToString()
        End If
    End Sub

    ''' <summary>
    ''' Shows Form3 either at the position Form1 remembers or, when none is remembered, centred
    ''' horizontally on this window and 100 pixels below its top.
    ''' </summary>
    Private Sub NewButtonC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButtonC1.Click

        Form3.Show()
        If Form1.Form3LBox1.Text = "" Or Form1.Form3TBox1.Text = "" Then
            Form3.Top = Me.Top + 100
            ' Both branches compute Me.Left plus half the width difference. For example, with this
            ' window 400 wide and Form3 300 wide, Form3.Left is Me.Left + 50, and with Form3 500
            ' wide it is Me.Left − 50.
            If Me.Width >= Form3.Width Then
                Form3.Left = Me.Left + ((Me.Width - Form3.Width) / 2)
            Else
                Form3.Left = Me.Left - ((Form3.Width - Me.Width) / 2)
            End If

        Else

            ' The remembered position is stored as text in Form1's boxes, so CInt throws if that
            ' text is not numeric.
            Form3.Left = CInt(Form1.Form3LBox1.Text)
            Form3.Top = CInt(Form1.Form3TBox1.Text)
        End If

    End Sub
    ''' <summary>
    ''' Rewrites settingsxml2 from ListViewC1. Each group becomes a Groups element inside the Groups
    ''' root, with gName, gTSecs, X1, X2 and X3 taken from sub-items 0 to 4.
    ''' </summary>
    Public Sub gSave()
        Dim gWriter As New Xml.XmlTextWriter(Form1.settingsxml2, System.Text.Encoding.UTF8)

        With gWriter
            .Formatting = Xml.Formatting.Indented
            .WriteStartDocument()
            .WriteStartElement("Groups")

            ' Each item needs at least five sub-items. gLoad adds exactly five, but a shorter item
            ' would throw here.
            For Each item As ListViewItem In ListViewC1.Items

                .WriteStartElement("Groups")
                .WriteElementString("gName", item.SubItems(0).Text)
                .WriteElementString("gTSecs", item.SubItems(1).Text)
                .WriteElementString("X1", item.SubItems(2).Text)
                .WriteElementString("X2", item.SubItems(3).Text)
                .WriteElementString("X3", item.SubItems(4).Text)
                .WriteEndElement()
            Next
            .WriteEndElement()
            .WriteEndDocument()
            ' Flush and Close must run for the file to be complete. An exception inside the loop
            ' would leave the writer open.
            .Flush()
            .Close()
        End With
    End Sub
    ''' <summary>
    ''' Rebuilds ListViewC1 from settingsxml2. Every Groups/Groups element becomes one item with
    ''' five sub-items in the same order gSave writes them.
    ''' </summary>
    Sub gLoad()
        Me.ListViewC1.Items.Clear()

        Dim gDoc As New Xml.XmlDocument
        gDoc.XmlResolver = Nothing
        ' A missing child element such as X3 makes SelectSingleNode return Nothing, so reading
        ' InnerText below throws. Nothing inside gLoad catches that.
        gDoc.Load(Form1.settingsxml2)
        Dim node As Xml.XmlNodeList = gDoc.SelectNodes("Groups/Groups")

        For Each group As Xml.XmlNode In node

            ' InnerText is already unescaped. The Replace chain also converts any entity sequences
            ' still left in the text, with &amp; replaced last. For example "&amp;lt;" becomes
            ' "&lt;" and not "<".
            Dim groupName As String = Replace(Replace(Replace(Replace(Replace(group.SelectSingleNode("gName").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim groupTSecs As String = Replace(Replace(Replace(Replace(Replace(group.SelectSingleNode("gTSecs").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim groupX1 As String = Replace(Replace(Replace(Replace(Replace(group.SelectSingleNode("X1").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim groupX2 As String = Replace(Replace(Replace(Replace(Replace(group.SelectSingleNode("X2").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim groupX3 As String = Replace(Replace(Replace(Replace(Replace(group.SelectSingleNode("X3").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")

            Dim lvItem As ListViewItem = Me.ListViewC1.Items.Add(groupName)
            lvItem.ImageIndex = 0 : lvItem.SubItems.Add(groupTSecs) : lvItem.SubItems.Add(groupX1)
            lvItem.SubItems.Add(groupX2) : lvItem.SubItems.Add(groupX3) : lvItem = Nothing
        Next

    End Sub

    ''' <summary>
    ''' Keeps the first column of both keyword lists 4 pixels narrower than the list itself.
    ''' </summary>
    Private Sub LVCT12_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LVCT12.Tick
        ListViewC1.Columns(0).Width = ListViewC1.Width - 4
        ListViewC2.Columns(0).Width = ListViewC2.Width - 4
    End Sub

    ''' <summary>
    ''' Selecting a group loads its name and gTSecs into the edit boxes. Clearing the selection
    ''' empties them, disables delete and empties the filtered keyword view.
    ''' </summary>
    Private Sub ListViewC1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewC1.SelectedIndexChanged
        If ListViewC1.SelectedItems.Count >= 1 Then
            Dim index As Integer = ListViewC1.SelectedItems(0).Index
            EditBoxF1.Text = ListViewC1.Items.Item(index).SubItems(0).Text
            TSecsBoxC1.Text = ListViewC1.Items.Item(index).SubItems(1).Text
            DelButtonC1.Enabled = True

            ' gLoad2 filters keywords by TSecsBoxC1, so it must run after TSecsBoxC1 is set on the
            ' line above.
            If System.IO.File.Exists(Form1.settingsxml3) Then Call gLoad2()
        Else
            EditBoxF1.Text = ""
            TSecsBoxC1.Text = ""
            DelButtonC1.Enabled = False
            ListViewC2.Items.Clear()
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected group and every keyword linked to it, saving both XML files. Set008 =
    ''' "1" skips the confirmation dialog.
    ''' </summary>
    Private Sub DelButtonC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelButtonC1.Click
        Dim ConfirmationDeleteCheck As Boolean
        If set008 = "1" Then
            ConfirmationDeleteCheck = True
        Else
            Dim myConfirmDelete As DialogResult = MessageBox.Show("Are you sure you want to delete this keyword group?", "Confirm Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If myConfirmDelete = Windows.Forms.DialogResult.No Then Exit Sub
            ConfirmationDeleteCheck = True
        End If

        If ConfirmationDeleteCheck = True Then

            ' Keywords are matched to the group by gTSecs. An empty value aborts with a message
            ' and deletes nothing.
            Dim groupTSecs As String = TSecsBoxC1.Text
            If groupTSecs = "" Then
                MsgBox("An error has occured.")
            Else
                ' Walking from the end keeps indices that have not been visited yet unchanged
                ' after RemoveAt. For example, with matches at 1 and 2, index 2 is removed first
                ' and index 1 is still valid afterwards.
                For ir As Integer = (ListViewC2b.Items.Count - 1) To 0 Step -1
                    If ListViewC2b.Items.Item(ir).SubItems(1).Text = groupTSecs Then
                        ListViewC2b.Items.RemoveAt(ir)
                    End If
                Next ir
                ListViewC2.SelectedItems.Clear()
                ListViewC2.Items.Clear()
                ' The keyword file is saved before the group is removed, and the group file is
                ' saved last.
                Call gSave2b()
                ' Read before RemoveAt, while the item is still selected.
                Dim index3 As Integer = ListViewC1.SelectedItems(0).Index
                ListViewC1.Items.RemoveAt(index3)
                ListViewC1.SelectedItems.Clear()
                Call gSave()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enables rename only when the new name matches no existing group exactly (case-sensitive),
    ''' has at least 3 characters and a group is selected. Retyping the selected group's own name
    ''' therefore counts as a duplicate and disables the button.
    ''' </summary>
    Private Sub C1EditT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C1EditT1.Tick
        Dim xGCounter As Integer
        Dim text1 As String = EditBoxF1.Text
        xGCounter = 0
        For i As Integer = 0 To (ListViewC1.Items.Count - 1)
            If ListViewC1.Items.Item(i).SubItems(0).Text = text1 Then
                xGCounter = xGCounter + 1
            End If
        Next i
        Dim control1 As Integer
        If xGCounter = 0 Then control1 = 1 Else control1 = 0

        Dim control2 As Integer
        If Len(text1) >= 3 Then control2 = 1 Else control2 = 0

        Dim control3 As Integer
        If ListViewC1.SelectedItems.Count >= 1 Then control3 = 1 Else control3 = 0

        ' And evaluates all three flags, and each flag is 0 or 1.
        If control1 = 1 And control2 = 1 And control3 = 1 Then EditButtonC1.Enabled = True Else EditButtonC1.Enabled = False
    End Sub

    ''' <summary>
    ''' Enter renames only when the timer has enabled the button, so the same three checks apply.
    ''' </summary>
    Private Sub EditBoxF1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles EditBoxF1.KeyDown
        If e.KeyCode = Keys.Enter AndAlso EditButtonC1.Enabled = True Then Call xChangeC1()
    End Sub
    Private Sub EditButtonC1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButtonC1.Click
        Call xChangeC1()
    End Sub
    ''' <summary>
    ''' Renames only the group's display name. Keywords stay attached because they link by gTSecs,
    ''' not by name.
    ''' </summary>
    Sub xChangeC1()
        Dim index As Integer = ListViewC1.SelectedItems(0).Index
        ListViewC1.Items.Item(index).SubItems(0).Text = EditBoxF1.Text
        Call gSave()
    End Sub

    ''' <summary>
    ''' Enables AddButton1 when the keyword has 2 or more characters, contains none of , . / \ ' ",
    ''' and a group with a gTSecs value is selected. Label2 flags illegal characters and Label1
    ''' flags a missing group.
    ''' </summary>
    Private Sub KeywordsT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeywordsT1.Tick
        Dim keyword As String = AddBoxF1.Text
        Dim control1, control2, control3 As Integer
        If Len(keyword) >= 2 Then
            control1 = 1
            Dim illegalChars As Char() = {","c, "."c, "/"c, "\"c, "'"c, """"c}
            If keyword.IndexOfAny(illegalChars) < 0 Then
                ToolStripStatusLabel2.Visible = False
                control2 = 1
            Else
                If Len(keyword) >= 2 Then
                    ToolStripStatusLabel2.Visible = True
                End If
                control2 = 0
            End If
        Else
            control1 = 0
            ToolStripStatusLabel2.Visible = False
        End If

        If ListViewC1.SelectedItems.Count >= 1 And TSecsBoxC1.Text <> "" Then
            ToolStripStatusLabel1.Visible = False
            control3 = 1
        Else
            ' The missing-group hint appears only once the user has typed at least 2 characters.
            If Len(keyword) >= 2 Then
                ToolStripStatusLabel1.Visible = True
            End If
            control3 = 0
        End If

        If control1 = 1 And control2 = 1 And control3 = 1 Then AddButton1.Enabled = True Else AddButton1.Enabled = False
    End Sub

    Private Sub AddBoxF1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles AddBoxF1.KeyDown
        If e.KeyCode = Keys.Enter AndAlso AddButton1.Enabled = True Then
            Call AddWord()
        End If
    End Sub
    Private Sub AddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton1.Click
        Call AddWord()
    End Sub
    ''' <summary>
    ''' Adds AddBoxF1's text as a keyword of the selected group to both the full list and the
    ''' filtered view, then saves the full list.
    ''' </summary>
    Sub AddWord()
        Dim keyword As String = AddBoxF1.Text
        Dim xcounter As Integer = 0
        ' Duplicates are checked only against ListViewC2, the current group's keywords, so the
        ' same word may exist in other groups.
        For i As Integer = 0 To (ListViewC2.Items.Count - 1)
            If ListViewC2.Items.Item(i).SubItems(0).Text = keyword Then
                xcounter = xcounter + 1
            End If
        Next
        If xcounter = 0 Then
            ' New keywords carry the group's gTSecs and "0" for X1, X2 and X3, which gives the
            ' five sub-items gSave2b needs.
            Dim xlvItem As ListViewItem = Me.ListViewC2b.Items.Add(Me.AddBoxF1.Text)
            xlvItem.SubItems.Add(TSecsBoxC1.Text) : xlvItem.SubItems.Add("0") : xlvItem.SubItems.Add("0")
            xlvItem.SubItems.Add("0") : xlvItem = Nothing
            ' Saved from ListViewC2b before the filtered view is updated. The view only mirrors
            ' the entry just added.
            Call gSave2b()

            Dim xlvItemy As ListViewItem = Me.ListViewC2.Items.Add(Me.AddBoxF1.Text)
            xlvItemy.SubItems.Add(TSecsBoxC1.Text) : xlvItemy.SubItems.Add("0") : xlvItemy.SubItems.Add("0")
            xlvItemy.SubItems.Add("0") : xlvItemy = Nothing

        Else : MsgBox("The selected word is already listed.") : Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Rewrites settingsxml3 from ListViewC2b as Keys elements with kName, gTSecs, X1, X2 and X3.
    ''' Because it writes the whole list, ListViewC2b must hold every group's keywords, or the
    ''' missing ones are lost from the file.
    ''' </summary>
    Public Sub gSave2b()
        Dim gWriter As New Xml.XmlTextWriter(Form1.settingsxml3, System.Text.Encoding.UTF8)
        With gWriter
            .Formatting = Xml.Formatting.Indented
            .WriteStartDocument()
            .WriteStartElement("Groups")

            For Each item As ListViewItem In ListViewC2b.Items

                .WriteStartElement("Keys")
                .WriteElementString("kName", item.SubItems(0).Text)
                .WriteElementString("gTSecs", item.SubItems(1).Text)
                .WriteElementString("X1", item.SubItems(2).Text)
                .WriteElementString("X2", item.SubItems(3).Text)
                .WriteElementString("X3", item.SubItems(4).Text)
                .WriteEndElement()
            Next
            .WriteEndElement()
            .WriteEndDocument()
            .Flush()
            .Close()
        End With
    End Sub
    ''' <summary>
    ''' Fills ListViewC2 with only those keywords in settingsxml3 whose gTSecs equals TSecsBoxC1's
    ''' current text.
    ''' </summary>
    Sub gLoad2()
        Me.ListViewC2.Items.Clear()

        Dim gDoc As New Xml.XmlDocument
        gDoc.XmlResolver = Nothing
        gDoc.Load(Form1.settingsxml3)
        Dim node As Xml.XmlNodeList = gDoc.SelectNodes("Groups/Keys")

        For Each keyword As Xml.XmlNode In node

            Dim keywordName As String = Replace(Replace(Replace(Replace(Replace(keyword.SelectSingleNode("kName").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordTSecs As String = Replace(Replace(Replace(Replace(Replace(keyword.SelectSingleNode("gTSecs").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordX1 As String = Replace(Replace(Replace(Replace(Replace(keyword.SelectSingleNode("X1").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordX2 As String = Replace(Replace(Replace(Replace(Replace(keyword.SelectSingleNode("X2").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordX3 As String = Replace(Replace(Replace(Replace(Replace(keyword.SelectSingleNode("X3").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            ' An exact string match. For example, a keyword with gTSecs "12" shows only while
            ' TSecsBoxC1 holds exactly "12".
            If keywordTSecs = TSecsBoxC1.Text Then
                Dim lvItem As ListViewItem = Me.ListViewC2.Items.Add(keywordName)
                lvItem.ImageIndex = 0 : lvItem.SubItems.Add(keywordTSecs) : lvItem.SubItems.Add(keywordX1)
                lvItem.SubItems.Add(keywordX2) : lvItem.SubItems.Add(keywordX3) : lvItem = Nothing
            End If
        Next
    End Sub
    ''' <summary>
    ''' Fills ListViewC2b with every keyword in settingsxml3, with no filter. Load calls it once so
    ''' that later saves keep all groups' keywords.
    ''' </summary>
    Sub gLoad2b()
        Me.ListViewC2b.Items.Clear()

        Dim gDoc As New Xml.XmlDocument
        gDoc.XmlResolver = Nothing
        gDoc.Load(Form1.settingsxml3)
        Dim node As Xml.XmlNodeList = gDoc.SelectNodes("Groups/Keys")

        For Each keyword As Xml.XmlNode In node

            Dim keywordName As String = Replace(Replace(Replace(Replace(Replace(keyword.SelectSingleNode("kName").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordTSecs As String = Replace(Replace(Replace(Replace(Replace(keyword.SelectSingleNode("gTSecs").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordX1 As String = Replace(Replace(Replace(Replace(Replace(keyword.SelectSingleNode("X1").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordX2 As String = Replace(Replace(Replace(Replace(Replace(keyword.SelectSingleNode("X2").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")
            Dim keywordX3 As String = Replace(Replace(Replace(Replace(Replace(keyword.SelectSingleNode("X3").InnerText, "&lt;", "<"), "&gt;", ">"), "&quot;", Chr(34)), "&apos;", "'"), "&amp;", "&")

            Dim lvItem As ListViewItem = Me.ListViewC2b.Items.Add(keywordName)
            lvItem.ImageIndex = 0 : lvItem.SubItems.Add(keywordTSecs) : lvItem.SubItems.Add(keywordX1)
            lvItem.SubItems.Add(keywordX2) : lvItem.SubItems.Add(keywordX3) : lvItem = Nothing
        Next
    End Sub

    Private Sub ListViewC2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListViewC2.SelectedIndexChanged
        If ListViewC2.SelectedItems.Count >= 1 Then
            DelButtonC2.Enabled = True
        Else
            DelButtonC2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected keyword from both the view and the full list, then saves. Set009 = "1"
    ''' skips the confirmation dialog.
    ''' </summary>
    Private Sub DelButtonC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelButtonC2.Click
        Dim ConfirmationDeleteCheck As Boolean = False
        If set009 = "1" Then
            ConfirmationDeleteCheck = True
        Else
            Dim myConfirmDelete As DialogResult = MessageBox.Show("Are you sure you want to delete this group keyword?", "Confirm Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If myConfirmDelete = Windows.Forms.DialogResult.No Then Exit Sub
            ConfirmationDeleteCheck = True
        End If

        If ConfirmationDeleteCheck = True Then
            Dim index, indexMain As Integer
            Dim keywordName As String
            Dim keywordTSecs As String
            Try
                index = ListViewC2.SelectedItems(0).Index
                keywordName = ListViewC2.Items.Item(index).SubItems(0).Text
                keywordTSecs = ListViewC2.Items.Item(index).SubItems(1).Text
                ' Finds the full-list entry with the same name and gTSecs. If several match, the
                ' last one is kept.
                For i3 As Integer = 0 To (ListViewC2b.Items.Count - 1)
                    If ListViewC2b.Items.Item(i3).SubItems(0).Text = keywordName And ListViewC2b.Items.Item(i3).SubItems(1).Text = keywordTSecs Then
                        indexMain = i3
                    End If
                Next i3
                ' Each list is removed from by its own index, because the two lists hold different
                ' items at different positions.
                ListViewC2.Items.RemoveAt(index)
                ListViewC2b.Items.RemoveAt(indexMain)
                Call gSave2b()
            Catch ex As Exception
                MsgBox("An error has occured.")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Steps back one snapshot and restores its text and selection. At position 0 it does nothing.
    ''' </summary>
    Private Sub UndoZ1()
        If TextPossitionZ1 = 0 Then : Exit Sub
        Else
            ' Must be set before Text is assigned, so the resulting TextChanged does not record
            ' this restore as a new edit.
            TextchangeFlagZ1 = True
            TextPossitionZ1 -= 1
            SeparateBoxF1.Text = UndoTableZ1(TextPossitionZ1).uTextZ1
            SeparateBoxF1.SelectionStart = UndoTableZ1(TextPossitionZ1).uSelstartZ1
            SeparateBoxF1.SelectionLength = UndoTableZ1(TextPossitionZ1).uSellengthZ1
            SeparateBoxF1.ScrollToCaret()
        End If
    End Sub
    ''' <summary>
    ''' Steps forward one snapshot. It does this only when a later snapshot survives, meaning no new
    ''' edit has happened since the last undo.
    ''' </summary>
    Private Sub RedoZ1()
        If TextPossitionZ1 < UndoPossitionZ1 Then
            TextchangeFlagZ1 = True
            TextPossitionZ1 += 1
            SeparateBoxF1.Text = UndoTableZ1(TextPossitionZ1).uTextZ1
            SeparateBoxF1.SelectionStart = UndoTableZ1(TextPossitionZ1).uSelstartZ1
            SeparateBoxF1.SelectionLength = UndoTableZ1(TextPossitionZ1).uSellengthZ1
            SeparateBoxF1.ScrollToCaret()
        End If
    End Sub
    ''' <summary>
    ''' Records every change that did not come from Undo or Redo, whether typed or assigned by code,
    ''' as a new snapshot. A change caused by Undo or Redo only clears the flag.
    ''' </summary>
    Private Sub SeparateBoxF1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeparateBoxF1.TextChanged
        If TextchangeFlagZ1 = False Then
            TextPossitionZ1 += 1
            ' Resizing to exactly the new position drops any snapshots beyond it. For example,
            ' after "a", "ab", "abc", an undo to "ab" and then typing "abx", the "abc" entry is
            ' gone and Redo has nothing left.
            ReDim Preserve UndoTableZ1(TextPossitionZ1)
            ' The newest entry becomes the redo limit.
            UndoPossitionZ1 = TextPossitionZ1
            UndoTableZ1(TextPossitionZ1).uSellengthZ1 = SeparateBoxF1.SelectionLength
            UndoTableZ1(TextPossitionZ1).uSelstartZ1 = SeparateBoxF1.SelectionStart
            UndoTableZ1(TextPossitionZ1).uTextZ1 = SeparateBoxF1.Text
        Else : TextchangeFlagZ1 = False
        End If
    End Sub

    ''' <summary>
    ''' Same undo scheme as UndoZ1, applied to EditBoxF1 and its Z2 table.
    ''' </summary>
    Private Sub UndoZ2()
        If TextPossitionZ2 = 0 Then : Exit Sub
        Else
            TextchangeFlagZ2 = True
            TextPossitionZ2 -= 1
            EditBoxF1.Text = UndoTableZ2(TextPossitionZ2).uTextZ2
            EditBoxF1.SelectionStart = UndoTableZ2(TextPossitionZ2).uSelstartZ2
            EditBoxF1.SelectionLength = UndoTableZ2(TextPossitionZ2).uSellengthZ2
            EditBoxF1.ScrollToCaret()
        End If
    End Sub

    ''' <summary>
    ''' Same redo scheme as RedoZ1, applied to EditBoxF1.
    ''' </summary>
    Private Sub RedoZ2()
        If TextPossitionZ2 < UndoPossitionZ2 Then
            TextchangeFlagZ2 = True
            TextPossitionZ2 += 1
            EditBoxF1.Text = UndoTableZ2(TextPossitionZ2).uTextZ2
            EditBoxF1.SelectionStart = UndoTableZ2(TextPossitionZ2).uSelstartZ2
            EditBoxF1.SelectionLength = UndoTableZ2(TextPossitionZ2).uSellengthZ2
            EditBoxF1.ScrollToCaret()
        End If
    End Sub

    ''' <summary>
    ''' Records EditBoxF1 snapshots by the same rule as SeparateBoxF1_TextChanged. Text set by
    ''' selecting a group is recorded too.
    ''' </summary>
    Private Sub EditBoxF1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditBoxF1.TextChanged
        If TextchangeFlagZ2 = False Then
            TextPossitionZ2 += 1
            ReDim Preserve UndoTableZ2(TextPossitionZ2)
            UndoPossitionZ2 = TextPossitionZ2
            UndoTableZ2(TextPossitionZ2).uSellengthZ2 = EditBoxF1.SelectionLength
            UndoTableZ2(TextPossitionZ2).uSelstartZ2 = EditBoxF1.SelectionStart
            UndoTableZ2(TextPossitionZ2).uTextZ2 = EditBoxF1.Text
        Else : TextchangeFlagZ2 = False
        End If
    End Sub

    ''' <summary>
    ''' Same undo scheme as UndoZ1, applied to AddBoxF1 and its Z3 table.
    ''' </summary>
    Private Sub UndoZ3()
        If TextPossitionZ3 = 0 Then : Exit Sub
        Else
            TextchangeFlagZ3 = True
            TextPossitionZ3 -= 1
            AddBoxF1.Text = UndoTableZ3(TextPossitionZ3).uTextZ3
            AddBoxF1.SelectionStart = UndoTableZ3(TextPossitionZ3).uSelstartZ3
            AddBoxF1.SelectionLength = UndoTableZ3(TextPossitionZ3).uSellengthZ3
            AddBoxF1.ScrollToCaret()
        End If
    End Sub

    ''' <summary>
    ''' Same redo scheme as RedoZ1, applied to AddBoxF1.
    ''' </summary>
    Private Sub RedoZ3()
        If TextPossitionZ3 < UndoPossitionZ3 Then
            TextchangeFlagZ3 = True
            TextPossitionZ3 += 1
            AddBoxF1.Text = UndoTableZ3(TextPossitionZ3).uTextZ3
            AddBoxF1.SelectionStart = UndoTableZ3(TextPossitionZ3).uSelstartZ3
            AddBoxF1.SelectionLength = UndoTableZ3(TextPossitionZ3).uSellengthZ3
            AddBoxF1.ScrollToCaret()
        End If
    End Sub

    ''' <summary>
    ''' Records AddBoxF1 snapshots by the same rule as SeparateBoxF1_TextChanged.
    ''' </summary>
    Private Sub AddBoxF1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBoxF1.TextChanged
        If TextchangeFlagZ3 = False Then
            TextPossitionZ3 += 1
            ReDim Preserve UndoTableZ3(TextPossitionZ3)
            UndoPossitionZ3 = TextPossitionZ3
            UndoTableZ3(TextPossitionZ3).uSellengthZ3 = AddBoxF1.SelectionLength
            UndoTableZ3(TextPossitionZ3).uSelstartZ3 = AddBoxF1.SelectionStart
            UndoTableZ3(TextPossitionZ3).uTextZ3 = AddBoxF1.Text
        Else : TextchangeFlagZ3 = False
        End If
    End Sub
    ''' <summary>
    ''' Polls which of the three undo-tracked boxes has focus. Undo is enabled when that box has
    ''' text and its table exists. Redo is enabled when its position is below its redo limit.
    ''' </summary>
    Private Sub TUndoT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TUndoT1.Tick
        Try
            Dim xUnDnCounter As Integer = 0
            Dim xCounter As Integer
            If SeparateBoxF1.Focused = True Then
                If SeparateBoxF1.Text <> "" Then
                    ' Count on a table that was never allocated throws, and the Catch below then
                    ' disables both Undo items.
                    xCounter = UndoTableZ1.Count
                    If xCounter >= 1 Then
                        UndoToolStripMenuItem.Enabled = True : UndoToolStripMenuItem1.Enabled = True
                        xUnDnCounter = xUnDnCounter + 1
                    End If
                End If
            ElseIf EditBoxF1.Focused = True Then
                If EditBoxF1.Text <> "" Then
                    xCounter = UndoTableZ2.Count
                    If xCounter >= 1 Then
                        UndoToolStripMenuItem.Enabled = True : UndoToolStripMenuItem1.Enabled = True
                        xUnDnCounter = xUnDnCounter + 1
                    End If
                End If
            ElseIf AddBoxF1.Focused = True Then
                If AddBoxF1.Text <> "" Then
                    xCounter = UndoTableZ3.Count
                    If xCounter >= 1 Then
                        UndoToolStripMenuItem.Enabled = True : UndoToolStripMenuItem1.Enabled = True
                        xUnDnCounter = xUnDnCounter + 1
                    End If
                End If
            End If

            ' When no tracked box qualified, both Undo items are switched off.
            If xUnDnCounter = 0 Then
                UndoToolStripMenuItem.Enabled = False : UndoToolStripMenuItem1.Enabled = False
            End If

        Catch ex As Exception
            UndoToolStripMenuItem.Enabled = False : UndoToolStripMenuItem1.Enabled = False
        End Try

        ' Redo is decided separately and outside the Try, so an undo-table error does not affect
        ' it.
        Dim xUnDnCounter2 As Integer = 0
        If SeparateBoxF1.Focused = True Then
            If TextPossitionZ1 < UndoPossitionZ1 Then
                RedoToolStripMenuItem.Enabled = True : RedoToolStripMenuItem1.Enabled = True
                xUnDnCounter2 = xUnDnCounter2 + 1
            End If

        ElseIf EditBoxF1.Focused = True Then
            If TextPossitionZ2 < UndoPossitionZ2 Then
                RedoToolStripMenuItem.Enabled = True : RedoToolStripMenuItem1.Enabled = True
                xUnDnCounter2 = xUnDnCounter2 + 1
            End If

        ElseIf AddBoxF1.Focused = True Then
            If TextPossitionZ3 < UndoPossitionZ3 Then
                RedoToolStripMenuItem.Enabled = True : RedoToolStripMenuItem1.Enabled = True
                xUnDnCounter2 = xUnDnCounter2 + 1
            End If

        End If

        If xUnDnCounter2 = 0 Then
            RedoToolStripMenuItem.Enabled = False : RedoToolStripMenuItem1.Enabled = False
        End If


    End Sub
    ''' <summary>
    ''' Undo acts on whichever tracked box has focus. When none has focus, the click does nothing.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If SeparateBoxF1.Focused = True Then
            UndoZ1()
        ElseIf EditBoxF1.Focused = True Then
            UndoZ2()
        ElseIf AddBoxF1.Focused = True Then
            UndoZ3()
        End If
    End Sub
    ''' <summary>
    ''' Redo is sent the same way as Undo, by the focused tracked box.
    ''' </summary>
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        If SeparateBoxF1.Focused = True Then
            RedoZ1()
        ElseIf EditBoxF1.Focused = True Then
            RedoZ2()
        ElseIf AddBoxF1.Focused = True Then
            RedoZ3()
        End If
    End Sub
    ''' <summary>
    ''' Second Undo menu item, sent to the boxes in the same way.
    ''' </summary>
    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If SeparateBoxF1.Focused = True Then
            UndoZ1()
        ElseIf EditBoxF1.Focused = True Then
            UndoZ2()
        ElseIf AddBoxF1.Focused = True Then
            UndoZ3()
        End If
    End Sub
    ''' <summary>
    ''' Second Redo menu item, sent to the boxes in the same way.
    ''' </summary>
    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        If SeparateBoxF1.Focused = True Then
            RedoZ1()
        ElseIf EditBoxF1.Focused = True Then
            RedoZ2()
        ElseIf AddBoxF1.Focused = True Then
            RedoZ3()
        End If
    End Sub

End Class

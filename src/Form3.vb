''' <summary>
''' Dialog for naming a new keyword group, adding it as a row in Preferences1's list and saving it.
''' While it is open it sets Form1's Form3Box1 to "1", disables Preferences1 and stays topmost; on
''' close it undoes both, writes its bounds into Form1's text boxes and fades out. Timers drive the
''' rest: TimerO fades the form in, Timer0 keeps the two sets of edit menu items in step with the
''' focused text control, and ValidT1 checks the typed name so Create is enabled only for an
''' acceptable one. Create builds a time-based id, adds the row, calls gSave and then always closes
''' the form.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Nothing in this form turns the Quit item back on.
        QuitToolStripMenuItem.Enabled = False

        'Add Title
        Me.Text = "Creating keyword group..."

        ' Form1.Form3Box1 works as an open flag: "1" from here until FormClosed sets it back to
        ' "0".
        Form1.Form3Box1.Text = "1"

        ' Preferences1 loses its topmost state and is disabled, so this form, made topmost next,
        ' stays above it and takes the input until FormClosed restores both settings.
        Preferences1.TopMost = False
        Preferences1.Enabled = False
        Me.TopMost = True
    End Sub

    Private Sub Form3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.Form3Box1.Text = "0"
        'Save position
        Form1.Form3LBox1.Text = Me.Left
        Form1.Form3TBox1.Text = Me.Top
        Form1.Form3WBox1.Text = Me.Width
        Form1.Form3HBox1.Text = Me.Height
        Preferences1.TopMost = True
        Preferences1.Enabled = True

        'Fade out
        TimerO.Enabled = False
        Dim i As Integer
        ' TimerO is stopped first so it cannot raise opacity during the fade. Ten passes (i = 100,
        ' 90, ... 10) set opacity from 1.0 down to 0.1, each repainting and sleeping 5 ms, so
        ' closing blocks the UI thread for at least 50 ms.
        For i = 100 To 10 Step -10
            Me.Opacity = i / 100
            Me.Refresh()
            Threading.Thread.Sleep(5)
        Next
    End Sub
    ''' <summary>
    ''' Each tick adds a quarter to the opacity and stops the timer once it reaches full, so a fade
    ''' from zero takes four ticks.
    ''' </summary>
    Private Sub TimerO_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerO.Tick
        'Open fade
        Me.Opacity = Me.Opacity + 0.25
        If Me.Opacity >= 1 Then
            TimerO.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The unsuffixed edit handlers act on a focused TextBox or RichTextBox. RichTextBox does not
    ''' derive from TextBox, so at most one branch runs, and with any other control focused the
    ''' click does nothing.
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
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Undo()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Undo()
        End If
    End Sub
    ''' <summary>
    ''' The handlers ending in 1 act only when a RichTextBox has focus and ignore a focused TextBox.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Cut()
        End If
    End Sub
    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Copy()
        End If
    End Sub
    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Paste()
        End If
    End Sub
    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).SelectAll()
        End If
    End Sub
    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Undo()
        End If
    End Sub
    ''' <summary>
    ''' Only this RichTextBox set has Redo, as TextBox has no Redo method.
    ''' </summary>
    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Redo()
        End If
    End Sub
    ''' <summary>
    ''' Each tick checks the focused control's type and state and enables only the items that apply,
    ''' so the menus lag focus changes by up to one tick.
    ''' </summary>
    Private Sub Timer0_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer0.Tick
        'Activate TextMenu items
        If TypeOf Me.ActiveControl Is TextBox Then
            If CType(Me.ActiveControl, TextBox).CanUndo Then
                UndoToolStripMenuItem.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
            End If

            ' CanSelect reports whether the control can take focus, not whether it holds text, so
            ' Select All stays enabled for an empty enabled box.
            If CType(Me.ActiveControl, TextBox).CanSelect Then
                SelectAllToolStripMenuItem.Enabled = True
            Else
                SelectAllToolStripMenuItem.Enabled = False
            End If
            ' The suffix-1 items are not set in this branch and keep whatever state the last tick
            ' gave them.
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True

        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then
            If CType(Me.ActiveControl, RichTextBox).CanUndo Then
                UndoToolStripMenuItem.Enabled = True
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
                UndoToolStripMenuItem1.Enabled = False
            End If

            If CType(Me.ActiveControl, RichTextBox).CanRedo Then
                RedoToolStripMenuItem1.Enabled = True
            Else
                RedoToolStripMenuItem1.Enabled = False
            End If

            If CType(Me.ActiveControl, RichTextBox).CanSelect Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
            ' Here the unsuffixed Select All is enabled without a check, while its suffix-1 twin
            ' follows CanSelect.
            SelectAllToolStripMenuItem.Enabled = True

            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True
        Else
            ' With no text control focused, every edit item on both menus is disabled.
            UndoToolStripMenuItem.Enabled = False
            CopyToolStripMenuItem.Enabled = False
            CutToolStripMenuItem.Enabled = False
            PasteToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False
            UndoToolStripMenuItem1.Enabled = False
            RedoToolStripMenuItem1.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            SelectAllToolStripMenuItem1.Enabled = False
        End If
    End Sub

    Private Sub MenuItems1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItems1.Tick

    End Sub

    ''' <summary>
    ''' Each tick sets Create's state again from three checks: minimum length, forbidden characters
    ''' and a name not already in the list.
    ''' </summary>
    Private Sub ValidT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidT1.Tick
        'Check the name: length, illegal characters, duplicates
        Dim Field1Valid As Integer
        Dim Field2Valid As Integer
        Dim Field3Valid As Integer
        ' A name under 3 characters fails at once, and Len of an empty box is 0. The other two
        ' flags then stay at their default 0, and the status labels keep the visibility the last
        ' tick gave them.
        If Len(AddBoxF1.Text) >= 3 Then
            Field1Valid = 1

            Dim x As Integer
            Dim groupName As String = AddBoxF1.Text
            ' Any one of these characters fails the name, so "My/Group" shows
            ' ToolStripStatusLabel1 and keeps Create disabled.
            Dim illegalChars() As Char = New Char() {","c, "."c, "/"c, "\"c, "'"c, """"c}
            If groupName.IndexOfAny(illegalChars) < 0 Then
                ToolStripStatusLabel1.Visible = False
                Field2Valid = 1
            Else
                ToolStripStatusLabel1.Visible = True
                Field2Valid = 0
            End If

            x = 0
            ' Counts the rows whose first column matches the whole name; a single match shows
            ' ToolStripStatusLabel2 and fails this check.
            For i As Integer = 0 To Preferences1.ListViewC1.Items.Count - 1
                If Preferences1.ListViewC1.Items(i).SubItems.Item(0).Text = AddBoxF1.Text Then
                    x = x + 1
                End If
            Next
            If x = 0 Then
                ToolStripStatusLabel2.Visible = False
                Field3Valid = 1
            Else
                ToolStripStatusLabel2.Visible = True
                Field3Valid = 0
            End If
        Else
            Field1Valid = 0
        End If

        ' All three flags must be 1, so "abc" with no forbidden character and no matching row
        ' enables Create, while "ab" disables it.
        If Field1Valid = 1 And Field2Valid = 1 And Field3Valid = 1 Then
            CreateButton1.Enabled = True
        Else
            CreateButton1.Enabled = False
        End If
    End Sub
    Private Sub CloseButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Finally closes the dialog whether the add and save succeed or not, so a failure ends the
    ''' dialog after the message.
    ''' </summary>
    Private Sub CreateButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateButton1.Click
        Try

            'Create date id
            Dim dateId As String
            ' The id is the local date and time parts joined without zero padding, plus part of
            ' the tick count, so its length varies. For example, a TickCount of 123456 adds "456",
            ' and a TickCount of 42 adds "042". The sign bit is cleared, as TickCount turns negative
            ' after about 25 days of uptime.
            Dim ttime As Long = Environment.TickCount And Integer.MaxValue
            Dim currdate As DateTime = DateTime.Now
            ' The "0" prefix gives a two-digit tail for values under 10, so a TickCount of 7 adds
            ' "07".
            If ttime < 100 Then
                dateId = currdate.Year & currdate.Month & currdate.Day & currdate.Hour & currdate.Minute & currdate.Second & "0" & ttime
            Else
                ' Right converts the Long to text and keeps its last three digits, so a TickCount
                ' of 98765 adds "765".
                dateId = currdate.Year & currdate.Month & currdate.Day & currdate.Hour & currdate.Minute & currdate.Second & Strings.Right(ttime, 3)
            End If

            ' The new row holds the name, the id and three "0" columns. The name is read from
            ' AddBoxF1 at click time, which may be after ValidT1 last checked it.
            Preferences1.ListViewC1.Items.Add(New ListViewItem(New String() {AddBoxF1.Text, dateId, "0", "0", "0"}))

            'Save settings
            Preferences1.gSave()

        Catch ex As Exception
            ' If gSave fails after the Add, the row stays in the list. The message gives no
            ' details of the exception.
            MsgBox("An error has occured.")
        Finally
            Me.Close()
        End Try
    End Sub
End Class

Imports System.IO
Module B01_Settings
    ''' <summary>
    ''' Points Form1.settingsxml0 at setting.xml in the app folder and, when the file is missing,
    ''' writes it with the defaults: the window at 360,240 in Form1's designer size, and Set01 to
    ''' Set13 at "0", which every reader treats as not set.
    ''' </summary>
    Public Sub CreateSettings()
        Form1.settingsxml0 = Path.GetFullPath(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & Form1.CompanyFolder & "\" & Form1.AppFolder & "\setting.xml")
        If File.Exists(Form1.settingsxml0) Then Exit Sub

        Dim sWriter As New Xml.XmlTextWriter(Form1.settingsxml0, System.Text.Encoding.UTF8)
        With sWriter
            .Formatting = Xml.Formatting.Indented
            .WriteStartDocument()
            .WriteStartElement("Data")
            .WriteElementString("WinLeft", "360")
            .WriteElementString("WinTop", "240")
            .WriteElementString("WinWidth", "700")
            .WriteElementString("WinHeight", "485")
            For s As Integer = 1 To 13
                .WriteElementString("Set" & Format(s, "00"), "0")
            Next s
            .WriteEndElement()
            .WriteEndDocument()
            .Flush()
            .Close()
        End With
    End Sub
End Module

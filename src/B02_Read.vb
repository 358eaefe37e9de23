''' <summary>
''' Loads setting.xml into shared string fields that both forms read afterwards. ReadSettings needs
''' Form1.settingsxml0, which CreateSettings sets, and each later call, as from the Load menu,
''' refreshes every field.
''' </summary>
Module B02_Read
    ''' <summary>
    ''' The window's WinLeft, WinTop, WinWidth and WinHeight, as read from setting.xml.
    ''' </summary>
    Public set0a, set0b, set0c, set0d As String
    ''' <summary>
    ''' Set01 to Set13 of setting.xml; empty or "0" means not set.
    ''' </summary>
    Public set001, set002, set003, set004, set005, set006, set007, set008, set009, set010, set011, set012, set013 As String

    ''' <summary>
    ''' Every node must exist. A missing one makes InnerText throw on Nothing, and the fields read
    ''' before it keep their new values while later ones keep the old.
    ''' </summary>
    Public Sub ReadSettings()
        Dim xml As New Xml.XmlDocument
        ' With no resolver, loading fetches no external resource that the file names.
        xml.XmlResolver = Nothing
        xml.Load(Form1.settingsxml0)
        set0a = xml.SelectSingleNode("Data/WinLeft").InnerText
        set0b = xml.SelectSingleNode("Data/WinTop").InnerText
        set0c = xml.SelectSingleNode("Data/WinWidth").InnerText
        set0d = xml.SelectSingleNode("Data/WinHeight").InnerText
        set001 = xml.SelectSingleNode("Data/Set01").InnerText
        set002 = xml.SelectSingleNode("Data/Set02").InnerText
        set003 = xml.SelectSingleNode("Data/Set03").InnerText
        set004 = xml.SelectSingleNode("Data/Set04").InnerText
        set005 = xml.SelectSingleNode("Data/Set05").InnerText
        set006 = xml.SelectSingleNode("Data/Set06").InnerText
        set007 = xml.SelectSingleNode("Data/Set07").InnerText
        set008 = xml.SelectSingleNode("Data/Set08").InnerText
        set009 = xml.SelectSingleNode("Data/Set09").InnerText
        set010 = xml.SelectSingleNode("Data/Set10").InnerText
        set011 = xml.SelectSingleNode("Data/Set11").InnerText
        set012 = xml.SelectSingleNode("Data/Set12").InnerText
        set013 = xml.SelectSingleNode("Data/Set13").InnerText
    End Sub
End Module

''' <summary>
''' Input files: open, save, and the list of recently used files under Arkiv > Öppna senaste....
''' </summary>
Public Class clsRecentFiles
    Public frm As frmMain
    Public mnuOpenRecent As ToolStripMenuItem
    ''' <summary>The open input file's full path, "" before one is opened or saved.</summary>
    Public FileName As String = ""

    Private Const Filter As String = "Indatafiler (*.xml)|*.xml|Alla filer (*.*)|*.*"
    Private Const MaxFiles As Integer = 5

    ''' <summary>The recent files, newest first, kept in My.Settings.</summary>
    Private Function Lista() As Specialized.StringCollection
        If My.Settings.RecentFiles Is Nothing Then My.Settings.RecentFiles = New Specialized.StringCollection
        Return My.Settings.RecentFiles
    End Function

    Public Sub CreateOpenRecentList()
        mnuOpenRecent.DropDownItems.Clear()
        For Each fil As String In Lista()
            mnuOpenRecent.DropDownItems.Add(fil, Nothing, AddressOf OpenRecent_Click)
        Next

    End Sub

    Private Sub OpenRecent_Click(sender As Object, e As EventArgs)
        Dim fil As String = CType(sender, ToolStripItem).Text
        If Not File.Exists(fil) Then
            MsgBox("Filen finns inte längre och tas bort ur listan:" & vbCrLf & fil, MsgBoxStyle.Exclamation)
            Lista().Remove(fil)
            My.Settings.Save()
            CreateOpenRecentList()
            Return
        End If
        Read(fil)
        frm.OpenRecentFile()

    End Sub

    Public Sub OpenInputfile()
        Using dlg As New OpenFileDialog With {.Filter = Filter}
            If dlg.ShowDialog() = DialogResult.OK Then Read(dlg.FileName)
        End Using

    End Sub

    Public Sub SaveInputfile()
        If FileName = "" Then
            SaveAsInputfile(Nothing)
        Else
            Write(FileName)
        End If

    End Sub

    ''' <summary>
    ''' Saves under fileName; Nothing asks for the name with a SaveFileDialog.
    ''' </summary>
    Public Sub SaveAsInputfile(fileName As String)
        If fileName Is Nothing Then
            Using dlg As New SaveFileDialog With {.Filter = Filter}
                If dlg.ShowDialog() <> DialogResult.OK Then Return
                fileName = dlg.FileName
            End Using
        End If
        Write(fileName)

    End Sub

    ''' <summary>
    ''' Replaces the input with the file's, takes over its annex and recomputes.
    ''' </summary>
    Public Sub Read(fil As String)
        Using s As New FileStream(fil, FileMode.Open, FileAccess.Read)
            synolorApp.Construction = CType(New XmlSerializer(GetType(clsConstruction)).Deserialize(s), clsConstruction)
        End Using
        clsEcNad.Nad = synolorApp.Construction.Nad
        synolorApp.Construction.Modifierad()
        Used(fil)

    End Sub

    Public Sub Write(fil As String)
        Using s As New FileStream(fil, FileMode.Create)
            Call New XmlSerializer(GetType(clsConstruction)).Serialize(s, synolorApp.Construction)
        End Using
        Used(fil)

    End Sub

    ''' <summary>
    ''' Makes fil the open file and puts it on top of the recent list.
    ''' </summary>
    Private Sub Used(fil As String)
        FileName = fil
        Lista().Remove(fil)
        Lista().Insert(0, fil)
        While Lista().Count > MaxFiles
            Lista().RemoveAt(MaxFiles)
        End While
        My.Settings.Save()
        CreateOpenRecentList()

    End Sub
End Class

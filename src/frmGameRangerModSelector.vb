Imports System.IO
Public Class frmGameRangerModSelector
    Dim ExecutablePath As String = Path.GetDirectoryName(New Uri(System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase).LocalPath)
    Dim modfileinfo As New FileInfo(ExecutablePath & "\ModData.xml")
    Private WithEvents ModTable As New ModsTable
    Dim ModTxt As New FileInfo(ExecutablePath & "\Mod.txt")
    Dim CurrentDirectory As String = String.Empty
    Dim dgvMods_initializing As Boolean = True
    Dim ofd As New OpenFileDialog() With {.RestoreDirectory = True, .Multiselect = False, .CheckFileExists = True}

    ''' <summary>
    ''' Pending row edits are committed first so they take part in the comparison.
    ''' </summary>
    Private Sub frmGameRangerModSelector_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'End editing and prompt user if they wish to save changes
        modsBindingSource.EndEdit()

        Dim changesMade As Boolean = False

        ' FileInfo caches Exists, so a new instance is needed to see a file created since the form
        ' opened.
        If Not modfileinfo.Exists Then
            'The file may not have existed when frmGameRangerModSelector was opened but
            'it may have been created by the user in another program. (Very unlikely but possible)
            modfileinfo = New FileInfo(modfileinfo.FullName)
        End If

        If modfileinfo.Exists Then
            ' Both sides go through WriteXml so that formatting differences in the saved file
            ' don't count as changes; only the data is compared.
            Dim orig As New ModsTable
            orig.ReadXml(modfileinfo.FullName)
            Dim ms As New MemoryStream
            orig.WriteXml(ms)
            ' The capacity is only a starting size; the stream grows if the current table
            ' serializes larger.
            Dim mstset As New MemoryStream(CInt(ms.Length) + 100)
            ModTable.WriteXml(mstset)

            ' Equal lengths are needed before the byte loop, which reads that many bytes from both
            ' streams.
            If Not ms.Length = mstset.Length Then
                'length differs; must have been changes
                changesMade = True
            Else
                'lengths are the same. But still may have different contents.
                ms.Position = 0
                mstset.Position = 0
                Dim brFile As New BinaryReader(ms)
                Dim brSet As New BinaryReader(mstset)
                For i As Integer = 0 To ms.Length - 1
                    If Not brFile.ReadByte = brSet.ReadByte Then
                        changesMade = True
                        brFile.Close()
                        brSet.Close()
                        Exit For
                    End If
                Next
            End If
        Else
            'ModData file doesn't exist. If there are rows, changes have been made.
            'If there are no rows, then there's no reason to make a file.
            If ModTable.Rows.Count > 0 Then
                changesMade = True
            End If
        End If

        If changesMade AndAlso (MsgBox("Save Changes?", MsgBoxStyle.YesNo, "Unsaved Changes") = MsgBoxResult.Yes) Then
            SaveData()
        End If
    End Sub

    Private Sub frmGameRangerModSelector_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        'Load the dataset so it's ready for manipulation and set the navigation control and the datagrid to work with it
        If modfileinfo.Exists Then
            ModTable.ReadXml(modfileinfo.FullName)
            If ModTxt.Exists Then
                'Look up the mod listed in Mod.txt among the mods we've just read in
                Dim ModtxtStrings() As String = File.ReadAllLines(ModTxt.FullName)
                If ModtxtStrings.Count = 3 Then
                    Dim PK As New System.Guid(ModtxtStrings(2))
                    Dim row As DataRow = ModTable.Rows.Find(PK)
                End If
            End If
        End If

        modsBindingSource.DataSource = ModTable
        modsBindingNav.BindingSource = modsBindingSource
        ' Mono's grid matches DataPropertyName to ModTable's columns only when its DataSource is set again.
        dgvMods.DataSource = Nothing
        dgvMods.DataSource = modsBindingSource
        ' This is cleared only after binding, so rows loaded from the file don't each open a file
        ' dialog.
        dgvMods_initializing = False
    End Sub

    Private Sub SaveData()
        'save the data to the file and the Mod.txt.
        If dgvMods.EditingControl IsNot Nothing Then
            dgvMods.EndEdit()
        End If
        modsBindingSource.EndEdit()
        ModTable.WriteXml(modfileinfo.FullName)
        ' FileMode.Create truncates any existing Mod.txt.
        ' Characters outside ASCII are written as '?'.
        Dim mySW As New StreamWriter(File.Open(ModTxt.FullName, FileMode.Create), System.Text.Encoding.ASCII)
        ' The layout is a count line, then three lines per row. For example, one row with no
        ' config file and extras "-nointro" gives "1", the description, the path, then "-config
        ' bzone.cfg -nointro".
        mySW.WriteLine(ModTable.Rows.Count)
        Dim FieldString, description, config, configFileText As String
        For Each Row As DataRow In ModTable.Rows
            description = Row("Description").ToString.Trim
            mySW.WriteLine(description)
            mySW.WriteLine(Row("Path").ToString)
            config = Row("ConfigFile").ToString.Trim
            If String.IsNullOrEmpty(config) Then config = "bzone.cfg"
            configFileText = "-config " & config
            FieldString = Row("ExtraCommands").ToString.Trim
            If FieldString.Length > 0 Then
                configFileText &= " " & FieldString
            End If
            mySW.WriteLine(configFileText)
        Next
        mySW.Close()
    End Sub

    Private Sub dgvMods_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMods.CellDoubleClick
        If e.RowIndex = -1 Then Exit Sub 'ignore header

        ofd.InitialDirectory = CurrentDirectory
        ' The column indexes follow the designer order Description, Path, ConfigFile.
        Select Case e.ColumnIndex
            Case 1 'Path column. Select BZ2
                ofd.Filter = "bzone.exe | bzone.exe"
                If ofd.ShowDialog = DialogResult.OK Then
                    dgvMods(e.ColumnIndex, e.RowIndex).Value = ofd.FileName
                    modsBindingSource.EndEdit()
                    CurrentDirectory = New FileInfo(ofd.FileName).DirectoryName
                End If
            Case 2 'Config file column. Select cfg
                ofd.Filter = "Config File | *.cfg"
                If ofd.ShowDialog = DialogResult.OK Then
                    Dim tFI As New FileInfo(ofd.FileName)
                    ' Only the file name is kept; SaveData writes it after -config.
                    dgvMods(e.ColumnIndex, e.RowIndex).Value = tFI.Name
                    modsBindingSource.EndEdit()
                    CurrentDirectory = tFI.DirectoryName
                End If
        End Select
    End Sub

    Private Sub dgvMods_RowsAdded(sender As System.Object, e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles dgvMods.RowsAdded
        If dgvMods_initializing = True Then Exit Sub
        ' A row added by Add Mod goes straight to the picker, because the read-only Path column
        ' can only be set there.
        dgvMods(1, e.RowIndex).Selected = True
        dgvMods_CellDoubleClick(Nothing, New DataGridViewCellEventArgs(1, e.RowIndex))
    End Sub

    ''' <summary>
    ''' Saves all the data in the dataset to the xml file. Also writes the information to ModTxt.
    ''' </summary>
    Private Sub ToolStripButtonSave_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButtonSave.Click
        SaveData()
    End Sub

    Private Sub tsbtnCopyPath_Click(sender As System.Object, e As System.EventArgs) Handles tsbtnCopyPath.Click
        ' This copies the program's own folder, not any row's Path.
        Dim myText As String = ExecutablePath & "\bzone.exe"
        Clipboard.SetText(myText)
        MsgBox(myText, vbInformation, "Copied To Clipboard")
    End Sub
End Class

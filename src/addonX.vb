''' <summary>
''' Assembles vehicle resource folders under a Vehicles folder in the working directory, driven by
''' commands typed into bCommand. Dragging files onto bModels and bMeta collects their paths one per
''' line. A drop onto bMeta also opens formCheck, whose saved ResourceFile setting becomes the text
''' of each new __resource.lua. Pressing Enter runs compile, delete or exit. If the user declines to
''' create Vehicles at load, bCommand stays read-only until bCreateVehicles creates it.
''' </summary>
Public Class addonX
    ''' <summary>
    ''' Read once when the form is created; every path below is built by string concatenation and
    ''' relies on this trailing backslash.
    ''' </summary>
    Dim workingFolder As String = Environment.CurrentDirectory & "\"
    Private Sub bModels_TextChanged(sender As Object, e As EventArgs) Handles bModels.TextChanged

    End Sub

    ''' <summary>
    ''' Keeps exactly one path per line, so the compile step can walk bModels.Lines. An empty box
    ''' gets "a" with no leading break, and a second path then gives "a" CRLF "b".
    ''' </summary>
    Private Sub AppendModelPath(ByVal path As String)

        With bModels
            If (Me.bModels.Lines.Count < 1) Then
                .AppendText(path)
            ElseIf (Me.bModels.Lines.Count > 0) Then
                .Text += vbCrLf
                .AppendText(path)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Same one-path-per-line rule as AppendModelPath, applied to bMeta.
    ''' </summary>
    Private Sub AppendMetaPath(ByVal path As String)

        With bMeta
            If (Me.bMeta.Lines.Count < 1) Then
                .AppendText(path)
            ElseIf (Me.bMeta.Lines.Count > 0) Then
                .Text += vbCrLf
                .AppendText(path)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Only file drops get the Copy effect; any other data keeps the default no-drop effect, so
    ''' DragDrop is not raised for it.
    ''' </summary>
    Private Sub bModels_DragEnter(sender As Object, e As DragEventArgs) Handles bModels.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Dropped folders are appended too, but compile skips them because File.Exists is false for a
    ''' directory.
    ''' </summary>
    Private Sub bModels_DragDrop(sender As Object, e As DragEventArgs) Handles bModels.DragDrop
        Dim myFiles() As String
        myFiles = e.Data.GetData(DataFormats.FileDrop)
        For Each file In myFiles
            AppendModelPath(file)
        Next
    End Sub

    Private Sub bMeta_TextChanged(sender As Object, e As EventArgs) Handles bMeta.TextChanged

    End Sub

    Private Sub bMeta_DragEnter(sender As Object, e As DragEventArgs) Handles bMeta.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub bMeta_DragDrop(sender As Object, e As DragEventArgs) Handles bMeta.DragDrop
        ' The dialog opens on every drop onto bMeta, before the paths are added.
        formCheck.Show()
        Dim myFiles() As String
        myFiles = e.Data.GetData(DataFormats.FileDrop)
        For Each file In myFiles
            AppendMetaPath(file)
        Next
    End Sub

    ''' <summary>
    ''' Declining leaves commands disabled until bCreateVehicles_Click creates the folder and
    ''' restores bCommand.
    ''' </summary>
    Private Sub addonX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not IO.Directory.Exists(workingFolder & "Vehicles") Then
            If MsgBox("No ""Vehicles"" folder was found, would you like to create one?", MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                IO.Directory.CreateDirectory(workingFolder & "Vehicles")
            Else
                bCommand.ReadOnly = True
                bCreateVehicles.Visible = True
            End If
        End If
        bCommand.Select()

    End Sub

    Private Sub bCommand_TextChanged(sender As Object, e As EventArgs) Handles bCommand.TextChanged

    End Sub

    Private Sub bCommand_KeyDown(sender As Object, e As KeyEventArgs) Handles bCommand.KeyDown
        ' An empty box does nothing.
        If e.KeyValue = Keys.Enter And bCommand.Text <> Nothing Then
            e.SuppressKeyPress = True 'SHOULD PREVENT A BEEP
            ' Builds Vehicles\name with a stream subfolder, writes __resource.lua from the saved
            ' setting, copies model files into stream and meta files into the vehicle folder
            ' itself, then clears all three boxes.
            If bCommand.Text.StartsWith("compile") Then
                ' Drops the eight characters of "compile ": "compile police2" gives "police2", and
                ' "compile" alone gives an empty name.
                Dim folderName As String = Mid(bCommand.Text, 9)
                ' An existing vehicle folder is refused, so compile never overwrites or merges
                ' into an earlier build.
                If IO.Directory.Exists(workingFolder & "Vehicles\" & folderName) Then
                    MsgBox("That folder already exists!",, Me.Text)
                Else
                    Dim vehicleFolder As String = workingFolder & "Vehicles\" & folderName
                    Dim vehicleMeta As String = workingFolder & "Vehicles\" & folderName & "\"
                    Dim vehicleRes As String = vehicleFolder & "\__resource.lua"
                    Dim vehicleStream As String = vehicleFolder & "\stream\"
                    IO.Directory.CreateDirectory(vehicleFolder)
                    Threading.Thread.Sleep(100)
                    IO.Directory.CreateDirectory(vehicleStream)
                    ' The handle returned by Create is released at once so that AppendAllText can
                    ' open the file; the new empty file then holds only the setting text.
                    IO.File.Create(vehicleRes).Dispose()
                    IO.File.AppendAllText(vehicleRes, My.Settings.ResourceFile)
                    For Each file In bModels.Lines
                        ' Blank lines and paths whose file has since disappeared are skipped
                        ' without a message.
                        If IO.File.Exists(file) Then
                            ' Of two entries with the same file name, the later one is kept.
                            IO.File.Copy(file, IO.Path.Combine(vehicleStream, IO.Path.GetFileName(file)), True)
                        End If
                    Next
                    For Each file In bMeta.Lines
                        ' Meta files go beside __resource.lua, not into stream.
                        If IO.File.Exists(file) Then
                            IO.File.Copy(file, IO.Path.Combine(vehicleMeta, IO.Path.GetFileName(file)), True)
                        End If
                    Next
                    bCommand.Text = Nothing
                    bModels.Text = Nothing
                    bMeta.Text = Nothing
                End If
            ElseIf bCommand.Text.StartsWith("delete") Then
                ' Drops the seven characters of "delete "; "delete" alone gives an empty name.
                Dim folderName As String = Mid(bCommand.Text, 8)
                ' Only a folder inside Vehicles is deleted, never Vehicles itself or a folder above it.
                Dim vehiclesFolder As String = IO.Path.GetFullPath(workingFolder & "Vehicles\")
                ' "delete" alone resolves to the Vehicles folder itself; TrimEnd strips its final
                ' separator, so the result no longer starts with vehiclesFolder and the "doesn't
                ' exist" message is shown.
                If IO.Directory.Exists(workingFolder & "Vehicles\" & folderName) AndAlso
                        IO.Path.GetFullPath(workingFolder & "Vehicles\" & folderName).TrimEnd(IO.Path.DirectorySeparatorChar).StartsWith(vehiclesFolder) Then
                    My.Computer.FileSystem.DeleteDirectory(workingFolder & "Vehicles\" & folderName, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    MsgBox("Directory """ & workingFolder & "Vehicles\" & folderName & """ deleted.")
                Else
                    MsgBox("That folder doesn't exist!",, Me.Text)
                End If
                ' The command is cleared whether or not anything was deleted.
                bCommand.Text = Nothing
            ElseIf bCommand.Text = "exit" Then
                ' Only the exact text "exit" gets here; any other unrecognised text is left in the
                ' box untouched.
                If MsgBox("Are you sure you want to exit " & Me.Text & "?", MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                    Application.Exit()
                Else

                End If
                bCommand.Text = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reverses the locked state set in addonX_Load when the user declined to create the folder.
    ''' </summary>
    Private Sub bCreateVehicles_Click(sender As Object, e As EventArgs) Handles bCreateVehicles.Click
        IO.Directory.CreateDirectory(workingFolder & "Vehicles")
        MsgBox("Folder ""Vehicles"" created.",, Me.Text)
        bCreateVehicles.Visible = False
        bCommand.ReadOnly = False
    End Sub
End Class

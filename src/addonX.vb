Public Class addonX
    ''' <summary>
    ''' Working directory plus a trailing backslash, read once when the form is created; every
    ''' Vehicles path starts here.
    ''' </summary>
    Dim str As String = Environment.CurrentDirectory.ToString() & "\"
    Private Sub bO_TextChanged(sender As Object, e As EventArgs) Handles bO.TextChanged

    End Sub

    ''' <summary>
    ''' Keeps one path per line with no blank first line, because compile reads each entry back
    ''' through Lines.
    ''' </summary>
    Private Sub oaut(ByVal o As String)

        With bO
            If (Me.bO.Lines.Count < 1) Then
                .AppendText(o)
            ElseIf (Me.bO.Lines.Count > 0) Then
                .Text += vbCrLf
                .AppendText(o)
            End If
        End With
    End Sub
    Private Sub oaut1(ByVal o As String)

        With bP
            If (Me.bP.Lines.Count < 1) Then
                .AppendText(o)
            ElseIf (Me.bP.Lines.Count > 0) Then
                .Text += vbCrLf
                .AppendText(o)
            End If
        End With
    End Sub
    Private Sub bO_DragEnter(sender As Object, e As DragEventArgs) Handles bO.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub bO_DragDrop(sender As Object, e As DragEventArgs) Handles bO.DragDrop
        Dim myFiles() As String
        ' FileDrop data is an array of full paths, and dropped folders are included too.
        myFiles = e.Data.GetData(DataFormats.FileDrop)
        For Each file In myFiles
            oaut(file)
        Next
    End Sub

    Private Sub bP_TextChanged(sender As Object, e As EventArgs) Handles bP.TextChanged

    End Sub

    Private Sub bP_DragEnter(sender As Object, e As DragEventArgs) Handles bP.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    Private Sub bP_DragDrop(sender As Object, e As DragEventArgs) Handles bP.DragDrop
        ' The manifest editor opens on every drop here, and its OK button saves the text that
        ' compile writes.
        formCheck.Show()
        Dim myFiles() As String
        myFiles = e.Data.GetData(DataFormats.FileDrop)
        For Each folder In myFiles
            oaut1(folder)
        Next
    End Sub

    Private Sub addonX_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Not IO.Directory.Exists(str & "Vehicles") Then
            If MsgBox("No ""Vehicles"" folder was found, would you like to create one?", MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                IO.Directory.CreateDirectory(str & "Vehicles")
            Else
                ' Commands cannot be typed until the create label is clicked.
                bI.ReadOnly = True
                bCreateVehicles.Visible = True
            End If
        End If
        bI.Select()

    End Sub

    Private Sub bI_TextChanged(sender As Object, e As EventArgs) Handles bI.TextChanged

    End Sub

    Private Sub bI_KeyDown(sender As Object, e As KeyEventArgs) Handles bI.KeyDown
        ' Key value 13 is Enter, and an empty box does nothing.
        If e.KeyValue = 13 And bI.Text <> Nothing Then
            e.SuppressKeyPress = True 'SHOULD PREVENT A BEEP
            If bI.Text.StartsWith("compile") Then
                Dim wordsC() As String = bI.Text.Split(New Char() {" "c})
                ' Splitting and rejoining on a space rebuilds the same text, so this only drops
                ' the first eight characters: "compile police2" gives "police2", and "compile"
                ' alone gives an empty name.
                Dim wordC As String = Mid(String.Join(" ", wordsC), 9)
                If IO.Directory.Exists(str & "Vehicles\" & wordC) Then
                    MsgBox("That folder already exists!",, Me.Text)
                Else
                    Dim vehicleName As String = str & "Vehicles\" & wordC
                    ' Meta files go beside the manifest, while models and textures go into stream.
                    Dim vehicleMeta As String = str & "Vehicles\" & wordC & "\"
                    Dim vehicleRes As String = vehicleName & "\__resource.lua"
                    Dim vehicleSt As String = vehicleName & "\stream\"
                    Dim vehicleFilePack As String
                    Dim k As String
                    IO.Directory.CreateDirectory(vehicleName)
                    Threading.Thread.Sleep(100)
                    IO.Directory.CreateDirectory(vehicleSt)
                    ' File.Create returns an open stream; disposing it lets AppendAllText open the
                    ' file.
                    IO.File.Create(vehicleRes).Dispose()
                    IO.File.AppendAllText(vehicleRes, My.Settings.ResourceFile)
                    For Each file In bO.Lines
                        ' Blank lines, folders and edited text that no longer name a file are
                        ' skipped.
                        If IO.File.Exists(file) Then
                            k = IO.Path.GetFileName(file)
                            vehicleFilePack = IO.Path.Combine(vehicleSt, k)
                            ' Of two entries with the same file name, the later one is kept.
                            IO.File.Copy(file, vehicleFilePack, True)
                        End If
                    Next
                    For Each file In bP.Lines
                        If IO.File.Exists(file) Then
                            k = IO.Path.GetFileName(file)
                            vehicleFilePack = IO.Path.Combine(vehicleMeta, k)
                            IO.File.Copy(file, vehicleFilePack, True)
                        End If
                    Next
                    bI.Text = Nothing
                    bO.Text = Nothing
                    bP.Text = Nothing
                End If
            ElseIf bI.Text.StartsWith("delete") Then
                Dim wordsD() As String = bI.Text.Split(New Char() {" "c})
                ' Drops the seven characters of "delete "; "delete" alone gives an empty name.
                Dim wordD As String = Mid(String.Join(" ", wordsD), 8)
                ' Only a folder inside Vehicles is deleted, never Vehicles itself or a folder above it.
                Dim vehiclesFolder As String = IO.Path.GetFullPath(str & "Vehicles\")
                If IO.Directory.Exists(str & "Vehicles\" & wordD) AndAlso
                        IO.Path.GetFullPath(str & "Vehicles\" & wordD).TrimEnd(IO.Path.DirectorySeparatorChar).StartsWith(vehiclesFolder) Then
                    ' Removes the folder and all its contents without asking first.
                    My.Computer.FileSystem.DeleteDirectory(str & "Vehicles\" & wordD, FileIO.DeleteDirectoryOption.DeleteAllContents)
                    MsgBox("Directory """ & str & "Vehicles\" & wordD & """ deleted.")
                Else
                    MsgBox("That folder doesn't exist!",, Me.Text)
                End If
                bI.Text = Nothing
            ElseIf bI.Text = "exit" Then
                If MsgBox("Are you sure you want to exit " & Me.Text & "?", MsgBoxStyle.YesNo, Me.Text) = MsgBoxResult.Yes Then
                    Application.Exit()
                Else

                End If
                bI.Text = Nothing
            End If
        End If
    End Sub

    Private Sub bCreateVehicles_Click(sender As Object, e As EventArgs) Handles bCreateVehicles.Click
        IO.Directory.CreateDirectory(str & "Vehicles")
        MsgBox("Folder ""Vehicles"" created.",, Me.Text)
        bCreateVehicles.Visible = False
        bI.ReadOnly = False
    End Sub
End Class

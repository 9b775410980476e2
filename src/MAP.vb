''' <summary>
''' Turns a whitespace-separated text file into a comma-separated file with four values per line,
''' and also holds a helper that backs up a fixed set of text files into a dated folder. The
''' handlers share form-level state: the open-file button sets XYZfile, the output-folder button
''' sets OutputFileName, and the Process button reads the first and appends to the second, so both
''' must be chosen before processing. The Auto button reads the start of XYZfile's first line into
''' OffsetValue and copies it into the interval control. The line-removal checkbox only toggles
''' whether the two numeric controls can be edited.
''' </summary>
Public Class MAP

#Region "StartUp Process"
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        MsgBox("Magic Array Processor v0.0.1 (March 2020) from welvevan Software Solutions - Email support at info@welvevan.example")
    End Sub

    Private Sub btn_OpenFile_Click(sender As Object, e As EventArgs) Handles btn_OpenFile.Click
        Try

            ' Clearing FileName first means a cancelled dialog leaves XYZfile as an empty string
            ' rather than the previous choice.
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Title = "Select XYZ file to process"
            OpenFileDialog1.Filter = "XYZ Files|*.XYZ|TXT Files|*.TXT"
            OpenFileDialog1.ShowDialog()

            XYZfile = OpenFileDialog1.FileName
            lbl_XYZFileLocation.Visible = True
            lbl_XYZFileLocation.Text = XYZfile


        Catch ex As Exception
            MessageBox.Show("Generic Error: This is probably your fault, I just do as I'm programmed.", "You tried to kill me.", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try


    End Sub

    Private Sub MAP_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lbl_XYZFileLocation.Visible = False
        lbl_OutputLocation.Visible = False
        lbl_Done.Visible = False

        num_LinesToRemove.Enabled = False
        num_RemoveInterval.Enabled = False
        chk_EnableLineRemoval.Checked = False


    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Both numeric controls follow the checkbox together, so they are never in different enabled
    ''' states.
    ''' </summary>
    Private Sub chk_EnableLineRemoval_CheckedChanged(sender As Object, e As EventArgs) Handles chk_EnableLineRemoval.CheckedChanged
        If chk_EnableLineRemoval.Checked = True Then
            num_LinesToRemove.Enabled = True
            num_RemoveInterval.Enabled = True
        Else
            num_LinesToRemove.Enabled = False
            num_RemoveInterval.Enabled = False
        End If

    End Sub

    Private Sub btnAutoRemoveSet_Click(sender As Object, e As EventArgs) Handles btnAutoRemoveSet.Click
        Try
            ' Any failure is caught here and shown as a message: no file chosen, a first line
            ' shorter than ten characters, or an offset the control cannot accept, since setting
            ' Value outside Minimum..Maximum throws.
            FindOffset()
            num_RemoveInterval.Value = OffsetValue
        Catch ex As Exception
            MessageBox.Show("Generic Error: This is probably your fault, I just do as I'm programmed.", "What?", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region


#Region "Process"
    Private Sub btn_Process_Click(sender As Object, e As EventArgs) Handles btn_Process.Click

        Dim TXTreader As IO.StreamReader = Nothing
        Dim XYZwriter As IO.StreamWriter = Nothing
        Try


            ' Ticks are 100-nanosecond units, so the elapsed figure shown at the end is in those
            ' units.
            Dim StartTime As Long = Date.Now.Ticks
            Dim EndTime As Long = 0
            Dim TotalTime As Long = 0



            ProgressBar1.Visible = True



            TXTreader = FileIO.FileSystem.OpenTextFileReader(XYZfile)

            ' The writer opens in append mode, so processing twice into the same OutputFileName
            ' adds to it rather than replacing it; choosing the folder again makes a new name.
            XYZwriter = New IO.StreamWriter(OutputFileName, True)


            '''""LINE COMBOS

            Dim counter As Integer = -1
            Dim FullArray(30) As String

            Dim LineCombo As String
            Dim t0, t1, t2, t3 As String


            Dim row As String
            While Not TXTreader.EndOfStream       'Read in the file
                row = TXTreader.ReadLine()


                ' Any line containing "i =" is dropped whole, whatever else it holds.
                If row.Contains("i =") Then
                    ''We want to skip over all these!

                Else    'We found gold!
                    ' A line starting with five spaces counts as blank and is skipped entirely,
                    ' even if values follow the spaces.
                    If row.StartsWith("     ") Then 'It's an empty line

                    Else


                        ' Splitting on a single space turns runs of spaces into empty entries; the
                        ' length check below discards them, so only real tokens reach the counter.
                        Dim rowValues() As String = row.Split(" ")
                        ' Tokens form one stream across all kept lines, so a group of four can
                        ' span line breaks.
                        For Each value In rowValues
                            Dim value2 = value.Trim()
                            If value2.Length = 0 Then

                            ElseIf value2.Length > 0 Then



                                ' A group is written when its fifth token arrives, before that
                                ' token is stored. For tokens a b c d e: a through d fill t0..t3
                                ' with counter 0..3, then e writes "a,b,c,d", resets counter to 0
                                ' and becomes t0.
                                If counter = 3 Then  'This row is 4 numbers and a space, so this is the 5th row of info (4th + nothing)

                                    LineCombo = t0 + "," + t1 + "," + t2 + "," + t3

                                    XYZwriter.WriteLine(LineCombo)

                                    counter = 0
                                Else
                                    counter = counter + 1
                                End If

                                Select Case counter
                                    Case 0
                                        t0 = value2
                                    Case 1
                                        t1 = value2
                                    Case 2
                                        t2 = value2
                                    Case 3
                                        t3 = value2
                                End Select

                            End If

                        Next

                    End If

                End If


            End While

            ' After the loop the last group is written only if it is complete; one to three
            ' leftover tokens are not written.
            If counter = 3 Then
                LineCombo = t0 + "," + t1 + "," + t2 + "," + t3
                XYZwriter.WriteLine(LineCombo)
            End If

            TXTreader.Close()

            XYZwriter.Close()



            EndTime = Date.Now.Ticks

            TotalTime = EndTime - StartTime

            My.Computer.Audio.PlaySystemSound(Media.SystemSounds.Asterisk)
            MessageBox.Show("Created File: " & OutputFileName & vbCrLf & "and I did it in " & TotalTime & " time units!", "Fascinating!", MessageBoxButtons.OK, MessageBoxIcon.None)

            ProgressBar1.Visible = False

        Catch ex As Exception
            ' Both streams are closed here so the files are not left open after a failure partway
            ' through.
            If TXTreader IsNot Nothing Then TXTreader.Close()
            ' Closing flushes what the writer still holds, which can fail as the write did.
            Try
                If XYZwriter IsNot Nothing Then XYZwriter.Close()
            Catch
            End Try
            MessageBox.Show("I sense an evil aura coming this file...", "Mysterious Error...", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ProgressBar1.Visible = False

        End Try

    End Sub



#End Region

#Region "Utility Functions"
    Private Sub btn_OutputFolderSelect_Click(sender As Object, e As EventArgs) Handles btn_OutputFolderSelect.Click

        Try

            FolderBrowserDialog1.Description = "Select the folder where you would Like the processed file To be saved"
            FolderBrowserDialog1.ShowNewFolderButton = True



            FolderBrowserDialog1.ShowDialog()
            Dim FolderName = FolderBrowserDialog1.SelectedPath

            If FolderName = "" Then
                lbl_OutputLocation.Visible = False
                MessageBox.Show("Eh? You didn't click anything. Select a folder!", "User Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If


            ' The name uses seconds since midnight, fractional part included, so at 13:00:00 the
            ' file is FPOS-46800.XYZ plus any fraction; choosing a folder at a later moment gives
            ' a new file.
            OutputFileName = FolderName & "\" & "FPOS-" & TimeOfDay.TimeOfDay.TotalSeconds & ".XYZ"
            lbl_OutputLocation.Text = OutputFileName
            lbl_OutputLocation.Visible = True

        Catch ex As Exception
            MessageBox.Show("Generic Error: This is probably your fault, I just do as I'm programmed.", "What?", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Reads only the first line of XYZfile and stores the trimmed text of its first ten characters
    ''' in OffsetValue; the reader is closed in the Finally even when Remove throws.
    ''' </summary>
    Sub FindOffset()

        Dim TXTreader As IO.StreamReader
        TXTreader = FileIO.FileSystem.OpenTextFileReader(XYZfile)

        Try
            Dim row As String = TXTreader.ReadLine


            ' Remove(10) keeps the first 10 characters. It throws if the first line is shorter than
            ' 10; the Auto button's handler catches that.
            row = row.Remove(10)
            OffsetValue = row.Trim

        Finally
            TXTreader.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Copies six named files from the current directory into a new "Backup" folder named after
    ''' today's date, and reports success only if every step finished.
    ''' </summary>
    Sub BackupFiles()


        Dim ErrorOccured As Boolean = False
        Dim descDate As String
        Dim backupFolderName As String


        ' The date is converted to text using the current culture's short date format, and only
        ' "/" separators are removed, so other separators stay in the folder name.
        Dim DateC As String = Date.Today


        descDate = DateC.Replace("/", "")

        Try

            backupFolderName = CurDir() & "\Backup " & descDate & "\"
            ' MkDir throws if the folder already exists, so a second backup on the same day goes
            ' to the Catch.
            MkDir(backupFolderName)

            'IngredientDatabase.txt
            FileCopy((CurDir() & "\IngredientDatabase.txt"), backupFolderName & "IngredientDatabase.txt")


            'LoginAccounts.txt
            FileCopy(CurDir() & "\LoginAccounts.txt", backupFolderName & "LoginAccounts.txt")

            'PupilRegister.txt
            FileCopy(CurDir() & "\PupilRegister.txt", backupFolderName & "PupilRegister.txt")

            'SupplierInfo.txt
            FileCopy(CurDir() & "\SupplierInfo.txt", backupFolderName & "SupplierInfo.txt")

            'Notes.txt
            FileCopy(CurDir() & "\Notes.txt", backupFolderName & "Notes.txt")


            'SetupData.txt
            FileCopy(CurDir() & "\SetupData.txt", backupFolderName & "SetupData.txt")

        Catch ex As Exception
            ' Copies made before the failing step stay in the backup folder; the flag only
            ' suppresses the success message.
            ErrorOccured = True
            MsgBox("There was a critical error while backing up. The backup has NOT been created.")
        End Try

        If ErrorOccured = False Then
            MsgBox("Your backup has been created at: " & CurDir() & "\Backup " & descDate)
        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

#End Region

End Class

Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' The form behind the dictionary: tbKeyword_TextChanged fills lbEnglish with matching English
''' words, and lbEnglish_SelectedIndexChanged loads the chosen entry's texts and recording into
''' tbPronounce, tbThai and Player through the shared file temp.wav beside the executable.
''' </summary>
Public Class Dictionary

    Dim wavObj 'Wave containing audio

    Private Sub Dictionary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        tbKeyword.Focus()
        tbThai.Font = New System.Drawing.Font("ThaiDisplay", 10)
        ' The second font is built from the first, so tbThai ends up as ThaiDisplay, size 10,
        ' bold, replacing the font set in the designer.
        tbThai.Font = New System.Drawing.Font(tbThai.Font, FontStyle.Bold)

    End Sub

    Private Sub lbEnglish_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbEnglish.SelectedIndexChanged
        Dim connection As OleDbConnection
        Dim command As OleDbCommand
        Dim reader As OleDbDataReader
        Dim sql As String

        ' When the selection becomes empty, as after lbEnglish is cleared, the index is -1 and
        ' nothing is fetched.
        If lbEnglish.SelectedIndex = -1 Then Exit Sub 'Don't do anything if user doesn't select something

        'Make sure it's not playing
        Try
            ' Clearing the URL first lets the player release temp.wav so it can be deleted and
            ' written again for the new word.
            Player.URL = Nothing
            If File.Exists(Application.StartupPath & "\temp.wav") Then File.Delete(Application.StartupPath & "\temp.wav")
        Catch ex As Exception
            MsgBox("Resource deletion failed.", MsgBoxStyle.Information, "Talking Dictionary")
        End Try

        Dim param As OleDbParameter
        Dim paramType As OleDbType
        'Open Database connection
        Try
            connection = New OleDbConnection(My.Settings.connString)
            connection.Open()
            ' The English word must match Engelsk exactly, and the columns come back as
            ' pronunciation, Thai text and the stored recording, in that order.
            sql = "Select Udtale,Thai,Lyd from ET where Engelsk=@Engelsk" 'From table
            command = New OleDbCommand(sql, connection) 'Prepare command

            param = New OleDbParameter("@Engelsk", lbEnglish.SelectedItem.ToString) 'Add parameters
            command.Parameters.Add(param) 'Add parameters

            paramType = OleDbType.VarBinary 'Define datatypes to preserve memory
            ' With SequentialAccess the columns have to be read in increasing order, which is why
            ' GetString(0), GetString(1) and Item(2) follow each other below.
            reader = command.ExecuteReader(CommandBehavior.SequentialAccess) 'Read data
        Catch ex As Exception
            MsgBox("Database connection error.", MsgBoxStyle.Critical, "Talking Dictionary")
            Exit Sub
        End Try

        'Work with info 
        Try
            'Some variables
            Dim audioData() As Byte 'Original WAV Byte array from DB
            Dim pos As Integer
            Dim newAudioData() As Byte 'Actual WAV data
            Dim i As Integer 'Counter

            ' If more than one row matches, each row overwrites the text boxes and temp.wav, so
            ' the last row is what the user sees and hears.
            While reader.Read

                'Retrieve data from database 
                tbPronounce.Text = reader.GetString(0) 'Pronounce spelling
                tbThai.Text = reader.GetString(1) 'Thai spelling
                ' The stored blob holds a wave file wrapped in extra bytes, and the scan below
                ' cuts out the inner part.
                audioData = reader.Item(2) 'Wave file

                'Loop it - to find actual length (Yes this is the most memory intensive code)
                pos = 0 'Reset
                Dim header() As Byte = {&H52, &H49, &H46, &H46} 'Little Endian "RIFF" header
                Dim tail() As Byte = {&H4D, &H45, &H54, &H41, &H46, &H49, &H4C, &H45, &H50, &H49, &H43, &H54} 'Little Endian Meta tail
                Dim l_position As Integer = -1 'Start of Actual WAV
                Dim r_postion As Integer = -1 'End of Actual WAV

                ' The start is the first index where header matches; only after that is the tail
                ' looked for, and the scan stops at the first tail match.
                For i = 0 To audioData.Length - 1
                    If l_position = -1 AndAlso checkHeader(audioData, header, i) Then l_position = i 'Found Actual head of WAV

                    If r_postion = -1 And Not l_position = -1 AndAlso checkTail(audioData, tail, i) Then
                        ' The end is the byte just before the tail, so the tail bytes are left out
                        ' of the copy.
                        r_postion = i - 1
                        Exit For 'Found End of WAV, we don't need anything else
                    End If
                Next i

                'Copy actual WAV from wrapper wav and write to stream
                Dim streamPos As Integer = r_postion - l_position
                Dim newAudioDataPos As Integer = 0
                Dim fileStream As FileStream = Nothing
                Dim wavBR As BinaryWriter
                ' ReDim takes an upper bound, so with l_position 10 and r_postion 49 streamPos is
                ' 39 and the array has 40 slots, exactly the indices 10 through 49 copied below.
                ReDim newAudioData(streamPos) 'Only resize to actual WAV length
                For i = l_position To r_postion
                    newAudioData(newAudioDataPos) = audioData(i)
                    newAudioDataPos = newAudioDataPos + 1
                Next i

                'Write stream to temp file on drive
                Try
                    ' FileMode.Create truncates any leftover temp.wav, so the file holds only the
                    ' newest recording.
                    fileStream = New FileStream(Application.StartupPath & "\temp.wav", FileMode.Create)
                    wavBR = New BinaryWriter(fileStream)
                    fileStream.Write(newAudioData, 0, newAudioData.Length)
                    ' Closing the BinaryWriter also closes the FileStream it wraps, flushing the
                    ' bytes written through fileStream.
                    wavBR.Close() 'Clean up
                Catch ex As Exception
                    If fileStream IsNot Nothing Then fileStream.Close()
                    MsgBox("Failed to create temperoary files, check if there is enough space in the drive and try again.", MsgBoxStyle.Critical, "Talking Dictionary")
                    reader.Close()
                    connection.Close()
                    Exit Sub
                End Try

            End While
        Catch ex As Exception
            MsgBox("Data conversion failed", MsgBoxStyle.Critical, "Talking Dictionary")
            reader.Close()
            connection.Close()
            Exit Sub
        End Try
        reader.Close() 'Clean up
        connection.Close()

        'Load Media file into the Player
        Try
            ' Setting URL loads the newly written temp.wav into the player.
            Player.URL = Application.StartupPath & "\temp.wav"
        Catch ex As Exception
            MsgBox("Failed to load media file", MsgBoxStyle.Critical, "Talking Dictionary")
        End Try
    End Sub

    ''' <summary>
    ''' Compares header.Length bytes of data starting at pos with header, returning False at the
    ''' first mismatch; with header {1,2} and data {0,1,2}, pos 1 gives True and pos 0 gives False.
    ''' </summary>
    Function checkHeader(ByVal data() As Byte, ByVal header() As Byte, ByVal pos As Integer) As Boolean
        'This function checks for the existence of a header in a Byte Array
        'data() is the Source
        'header()is the a list of bytes you want to check for
        Dim i As Integer
        For i = 0 To header.Length - 1
            If Not header(i) = data(pos + i) Then
                Return False
            End If
        Next i
        Return True
    End Function

    ''' <summary>
    ''' Works like checkHeader but against tail; the scan in lbEnglish_SelectedIndexChanged calls it
    ''' at each index once the header is found.
    ''' </summary>
    Function checkTail(ByVal data() As Byte, ByVal tail() As Byte, ByVal pos As Integer) As Boolean
        'This function checks for the existence of a tail in a Byte Array
        'data() is the Source
        'tail() is the a list of bytes you want to check for
        Dim i As Integer
        For i = 0 To tail.Length - 1
            If Not tail(i) = data(pos + i) Then 'If any byte doesn't match, return False
                Return False
            End If
        Next
        Return True 'If it reaches here, it must be a match
    End Function

    ''' <summary>
    ''' Runs on every keystroke, so each change clears the list and queries the database again.
    ''' </summary>
    Private Sub tbKeyword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbKeyword.TextChanged
        Dim connection As OleDbConnection
        Dim command As OleDbCommand
        Dim reader As OleDbDataReader
        Dim sql As String
        Try
            'Reset Controls
            If tbKeyword.Text = "" Then
                ' An empty keyword only empties the list; the pronunciation and Thai boxes keep
                ' their text.
                lbEnglish.Items.Clear()
            Else
                lbEnglish.Items.Clear()

                tbPronounce.Text = ""
                tbThai.Text = ""

                'Open Database connection
                connection = New OleDbConnection(My.Settings.connString)
                connection.Open()
                sql = "Select Engelsk from ET Where Engelsk LIKE @Engelsk" 'From table

                'Create commands
                'This is the execution string that basically does a pattern search for words starting with your keyword.
                command = New OleDbCommand(sql, connection) 'Prepare command with SQL string and connection

                'Replace placeholders and @KEY
                Dim param = New OleDbParameter("@Engelsk", tbKeyword.Text + "%") 'We want wildcards at the end, not in the beginning
                ' The trailing % makes LIKE match words that begin with the keyword, so "ca"
                ' becomes "ca%" and finds "cat" and "car" but not "scar".
                command.Parameters.Add(param)

                'Execute command and read returned data
                reader = command.ExecuteReader
                While reader.Read
                    ' The trimmed text is what lbEnglish_SelectedIndexChanged later sends as the
                    ' value for Engelsk.
                    lbEnglish.Items.Add(reader.GetString(0).Trim) 'Add English word to Listbox
                End While

                'Clean up Database connection
                reader.Close()
                connection.Close()
            End If
        Catch ex As Exception
            MsgBox("Failed to retrieve data.", MsgBoxStyle.Exclamation, "Talking Dictionary")
        End Try

    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        ' Show opens the About box without blocking this form.
        AboutBox.Show()
    End Sub
End Class

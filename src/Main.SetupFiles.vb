Imports System.IO
Imports System.Data.SqlServerCe

Partial Friend Class Main
    Inherits System.Windows.Forms.Form

    'Variables used in RC Calcs

#Region "File Save File Load File Save Notes"

    ''' <summary>
    ''' Reads the five-line layout written by btnSaveSetup_Click: "name,ID", front
    ''' "height,camber,diameter,width", front "HP,IC,OC", the same two lines for the rear, then the
    ''' notes. A bad line raises an exception that the Catch reports, but fields loaded before that
    ''' line keep their new values.
    ''' </summary>
    Private Sub btnLoadSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadSetup.Click
        Dim d As Integer
        Dim ChassName As String
        Dim Fields() As String
        Dim myStream As System.IO.StreamReader = Nothing
        Dim linestr As String
        Dim records As Integer
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.Filter = "Text files (*.txt)|*.txt"
        openFileDialog1.RestoreDirectory = False

        If openFileDialog1.ShowDialog() = DialogResult.OK Then

            Try
                myStream = New StreamReader(openFileDialog1.OpenFile)
                If myStream IsNot Nothing Then
                    ' Insert code to read the stream contents. ie. isn't Nothing
                    linestr = myStream.ReadLine() 'Get Car Name for sht2
                    Fields = Split(linestr, ",")
                    ChassName = Fields(0)
                    ' Implicit string-to-Integer conversion: a non-numeric ID or a missing comma
                    ' throws here. Only the ID is used to find the chassis; the saved name is not
                    ' read back.
                    NewChassID = Fields(1)
                    'Position ChassisBindingSource on the saved chassis
                    records = ChassisBindingSource.Count
                    ChassisBindingSource.MoveFirst()
                    ' If no record matches, the loop ends on the last record and ChassID holds
                    ' that record's ID. With zero records the loop never runs and ChassID keeps
                    ' its old value.
                    For d = 1 To records
                        ' ChassID is also the value that btnSaveSetup_Click writes, so this search
                        ' decides what the next save stores.
                        ChassID = ChassisBindingSource.Current("ChassisID")
                        If ChassID = NewChassID Then Exit For
                        ChassisBindingSource.MoveNext()
                    Next
                    ' A setup whose model is no longer stored is reported, and none of it is loaded.
                    If ChassID <> NewChassID Then Throw New Exception("No model with ID " & NewChassID & " is in the data base.")


                    'get front values line by line and assing values to controls
                    linestr = myStream.ReadLine() ' Read the first line from the file and write it the textbox.
                    Fields = Split(linestr, ",")
                    tboxFrRHght.Text = Fields(0)
                    tboxFrCamber.Text = Fields(1)
                    tboxFrTDia.Text = Fields(2)
                    tboxFrTWidth.Text = Fields(3)

                    linestr = myStream.ReadLine() 'get front upright pos values
                    Fields = Split(linestr, ",")
                    ' These positions index the second dimension of the arrays below; a value
                    ' outside that dimension throws there.
                    FrHPPos = Fields(0)
                    FrICPos = Fields(1)
                    FrOCPos = Fields(2)

                    'Clear Arrays and then assign linked values
                    Array.Clear(FrY1, 4, 4)
                    FrY1(1, FrHPPos) = 1
                    Array.Clear(FrX2Y2, 30, 15)
                    FrX2Y2(2, FrICPos) = 1
                    Array.Clear(FrX3Y3, 16, 8)
                    FrX3Y3(2, FrOCPos) = 1

                    'get rear values line by line and assing values to controls
                    linestr = myStream.ReadLine() ' Read the first line from the file and write it the textbox.
                    Fields = Split(linestr, ",")
                    tboxRrRHght.Text = Fields(0)
                    tboxRrCamber.Text = Fields(1)
                    tboxRrTDia.Text = Fields(2)
                    tboxRrTWidth.Text = Fields(3)

                    linestr = myStream.ReadLine() 'get rear upright pos values
                    Fields = Split(linestr, ",")
                    RrHPPos = Fields(0)
                    RrICPos = Fields(1)
                    RrOCPos = Fields(2)

                    'Clear Arrays and then assign linked values
                    Array.Clear(RrY1, 4, 4)
                    RrY1(1, RrHPPos) = 1
                    Array.Clear(RrX2Y2, 30, 15)
                    RrX2Y2(2, RrICPos) = 1
                    Array.Clear(RrX3Y3, 16, 8)
                    RrX3Y3(2, RrOCPos) = 1

                    'load setup notes
                    SNotes = myStream.ReadToEnd()

                    myStream.Close()


                    ' Runs only after both front and rear arrays are set.
                    FrontRefresh()
                    RearRefresh()

                End If
            Catch Ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & Ex.Message)
            Finally
                ' Check this again, since we need to make sure we didn't throw an exception on open.
                If (myStream IsNot Nothing) Then
                    myStream.Close()
                End If
            End Try

        End If

    End Sub

    Private Sub btnSetupNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetupNotes.Click
        'show setup note form
        SetupNotes.Show()
    End Sub

    Private Sub btnSaveSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveSetup.Click
        'local variables needed
        Dim fileWriter As System.IO.StreamWriter

        'file save dialog instance
        Dim saveFileDialog1 As New SaveFileDialog()

        'get filename
        saveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
        saveFileDialog1.RestoreDirectory = True

        'if no filename exit sub
        If saveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        'get filename
        fileWriter = New System.IO.StreamWriter(saveFileDialog1.FileName)


        If fileWriter IsNot Nothing Then

            With fileWriter

                'Save Chassis Name for sheet2
                .Write(Me.cboxChassisNameSht2.Text & ",")
                .WriteLine(ChassID) 'save Chassis ID

                'Save Front values line by line
                .Write(Me.tboxFrRHght.Text & ",")
                .Write(Me.tboxFrCamber.Text & ",")
                .Write(Me.tboxFrTDia.Text & ",")
                .WriteLine(Me.tboxFrTWidth.Text)

                ' Must run before the positions are written, or the file gets the positions from
                ' the last load or calculation.
                LinkPosition() 'Update Front and Rear Y1 X2Y2 X3Y3 plot positions

                .Write(CStr(FrHPPos) & ",")
                .Write(CStr(FrICPos) & ",")
                .WriteLine(FrOCPos) 'save front upright pos values

                'Save Rear values line by line
                .Write(Me.tboxRrRHght.Text & ",")
                .Write(Me.tboxRrCamber.Text & ",")
                .Write(Me.tboxRrTDia.Text & ",")
                .WriteLine(Me.tboxRrTWidth.Text)

                .Write(CStr(RrHPPos) & ",")
                .Write(CStr(RrICPos) & ",")
                .WriteLine(RrOCPos) 'save rear upright pos values

                'save setup notes
                .Write(SNotes)

            End With

            'close file
            fileWriter.Close()

        End If
    End Sub

#End Region

End Class

Imports System.IO
Imports System.Reflection
Imports System.Data.SqlServerCe
Imports RCRollCentreV162

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens the program's forms as it opens them, on a fresh copy of the sample database, and
''' answers the modal dialogs that the program shows while a test's action runs.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' Closes every open form, then shows Main on a fresh copy of RCCar.sdf, or, with fresh
    ''' False, on the database of the last call, as a restart does.
    ''' </summary>
    Function OpenMain(Optional fresh As Boolean = True, Optional secondModel As Boolean = False) As Main
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        If fresh Then
            Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
            Directory.CreateDirectory(folder)
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RCCar.sdf"), Path.Combine(folder, "RCCar.sdf"))
            AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        End If
        If secondModel Then
            ' "Second Car": the sample's geometry, 2 mm lower at both ends, with no alternate positions.
            Query("INSERT INTO [Chassis] ([ChassisName], [CarWidth], [ChassisWidth], [ChassisThk]) VALUES (@p1, @p2, @p3, @p4)", "Second Car", 200, 95, 3)
            For Each table In {"FrSuspension", "RrSuspension"}
                Query("INSERT INTO [" & table & "] ([RideHght], [X1], [Y1], [Larm], [X2], [Y2], [LCambLnk], [Laxle], [LKing], [ChassisID], [Camber], [TireDia], [TireWidth]) " &
                      "SELECT [RideHght] + @p1, [X1], [Y1], [Larm], [X2], [Y2], [LCambLnk], [Laxle], [LKing], @p2, [Camber], [TireDia], [TireWidth] FROM [" & table & "] WHERE [SuspID] = @p3", 2, 2, 1)
            Next
        End If
        Dim main = Forms.Main
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Runs SQL on the test's database through the program's connection, with values as @p1, @p2 …;
    ''' returns the first value of the result.
    ''' </summary>
    Function Query(sql As String, ParamArray values() As Object) As Object
        Using connection As New SqlCeConnection With {.ConnectionString = Global.RCRollCentreV162.My.MySettings.Default.RCCarConnectionString}
            connection.Open()
            Dim command = connection.CreateCommand()
            command.CommandText = sql
            For i = 0 To values.Length - 1
                command.Parameters.Add(New SqlCeParameter With {.ParameterName = "@p" & (i + 1), .Value = values(i)})
            Next
            Return command.ExecuteScalar()
        End Using
    End Function

    Function Count(table As String) As Integer
        Return CInt(Query("SELECT COUNT(*) FROM [" & table & "]"))
    End Function

    ''' <summary>
    ''' The program's own default form instances (My.Forms).
    ''' </summary>
    ReadOnly Property Forms As Global.RCRollCentreV162.My.MyProject.MyForms
        Get
            Return Global.RCRollCentreV162.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs action; each modal dialog it opens is answered in turn with the next reply, a
    ''' DialogResult for a message box or a file path for a file dialog, and Cancel past the
    ''' last. Returns the text of each dialog.
    ''' </summary>
    Function Answering(action As Action, ParamArray replies() As Object) As List(Of String)
        Dim seen As New List(Of String)
        Dim ticks As New Dictionary(Of Form, Integer)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If dialog Is Nothing Then Exit Sub
                If ticks.ContainsKey(dialog) Then
                    ' A dialog that the reply did not close is cancelled after five seconds.
                    ticks(dialog) += 1
                    If ticks(dialog) > 100 Then dialog.DialogResult = DialogResult.Cancel
                    Exit Sub
                End If
                ticks(dialog) = 0
                Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                seen.Add(If(text Is Nothing, dialog.Text, CStr(text.GetValue(dialog))))
                Dim reply = If(seen.Count <= replies.Length, replies(seen.Count - 1), DialogResult.Cancel)
                If TypeOf reply Is String Then
                    Controls(dialog).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = CStr(reply)
                    Controls(dialog).OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                Else
                    dialog.DialogResult = CType(reply, DialogResult)
                End If
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    Private Function Controls(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ''' <summary>
    ''' What typing into a box and leaving it does: its Leave, Validating and Validated events run.
    ''' </summary>
    Sub Leave(box As Control, Optional text As String = Nothing)
        If text IsNot Nothing Then box.Text = text
        For Each handler In {"OnLeave", "OnValidating", "OnValidated"}
            Dim args = If(handler = "OnValidating", New ComponentModel.CancelEventArgs(), EventArgs.Empty)
            GetType(Control).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {args})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The number in a label such as "Static Roll Centre = 3.93 mm".
    ''' </summary>
    Function Number(text As String) As Double
        Return Double.Parse(System.Text.RegularExpressions.Regex.Match(text, "-?[0-9.]+(E-?[0-9]+)?").Value, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' A private field of a form, for what the program keeps but shows only in a drawing.
    ''' </summary>
    Function Field(owner As Object, name As String) As Object
        Return owner.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(owner)
    End Function
End Module

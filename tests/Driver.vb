Imports System.IO
Imports System.Threading
Imports Npgsql

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as it runs: the tests' settings where the program reads them, a clean test
''' database, forms shown with their messages pumped, keys sent as the keyboard sends them, and
''' modal dialogs or boxes answered from inside.
''' </summary>
Friend Module Driver

    Public ReadOnly SettingsPath As String = Path.Combine(Application.StartupPath, "Setting.xml")

    ''' <summary>Writes the tests' settings where the program reads them, with changes given as name, value, ...</summary>
    Public Sub WriteSettings(ParamArray changes() As String)
        Dim xml As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TestSetting.xml"))
        For i As Integer = 0 To changes.Length - 1 Step 2
            xml = Text.RegularExpressions.Regex.Replace(xml, "<" & changes(i) & "( />|>[^<]*</" & changes(i) & ">)", "<" & changes(i) & ">" & changes(i + 1) & "</" & changes(i) & ">")
        Next
        File.WriteAllText(SettingsPath, xml)
    End Sub

    Public Function Setting(name As String) As String
        Return Xml.Linq.XDocument.Load(SettingsPath).Root.Element(name).Value
    End Function

    ''' <summary>The settings and components as at start, and a test database holding operator 1 only.</summary>
    Public Sub Reset(ParamArray changes() As String)
        WriteSettings(changes)
        gobjCommDB = New clsCommDB.mclsCommDB
        gobjLBCNT = New clsLBCNT.mclsLBCNT
        gobjTanto = New clsTANTO.mclsTANTO
        NnsTextBox.NnsTextBox.NnsErrValueSh = False
        Sql("TRUNCATE LBCNT, LBFMT, TANTO")
        Sql("INSERT INTO TANTO VALUES (1, 1, '管理者', 9, 0)")
    End Sub

    ''' <summary>Runs SQL on the test database, values as @p0, @p1 ...; returns the first column of the first row.</summary>
    Public Function Sql(text As String, ParamArray values() As Object) As Object
        Using connection As New NpgsqlConnection(Setting("Xmlオラクル")), command As New NpgsqlCommand(text, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("p" & i, values(i))
            Next
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Stores ten format lines for tag: paper field k holds "k", field c of line l holds l * 100 + c.</summary>
    Public Sub StoreLayout(tag As Integer)
        Sql("INSERT INTO LBFMT SELECT 1, @p0, l, '1', '2', '3', '4', '5', '6', " &
            String.Join(", ", Enumerable.Range(1, 10).Select(Function(c) "(l * 100 + " & c & ")::text")) &
            ", 5, 'SEED' FROM generate_series(1, 10) l", tag)
    End Sub

    Public Sub Pump()
        For i As Integer = 1 To 30
            Application.DoEvents()
            Thread.Sleep(5)
        Next
    End Sub

    Public Function Box(form As Form, name As String) As TextBox
        Return CType(form.Controls(name), TextBox)
    End Function

    ''' <summary>True when a child of control shows text.</summary>
    Public Function Shows(control As Control, text As String) As Boolean
        Return control.Controls.Cast(Of Control).Any(Function(child) child.Text = text)
    End Function

    ''' <summary>The function-key bar's button of key ("F8").</summary>
    Public Function KeyButton(form As Form, key As String) As Button
        Return form.Controls("CntFP").Controls.OfType(Of Button).Single(Function(b) b.Text.StartsWith(key & vbCrLf))
    End Function

    Private ReadOnly WndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    ''' <summary>Types text into the focused control of form as the keyboard does: a WM_CHAR a character.</summary>
    Public Sub Type(form As Form, text As String)
        For Each character As Char In text
            Send(form, &H102, AscW(character))
        Next
    End Sub

    ''' <summary>Presses key on the focused control of form (a WM_KEYDOWN), as the keyboard does.</summary>
    Public Sub Press(form As Form, key As Keys)
        Send(form, &H100, key)
        Pump()
    End Sub

    Private Sub Send(form As Form, windowsMessage As Integer, value As Integer)
        Dim target As Control = If(form.ActiveControl, form)
        WndProc.Invoke(target, {Message.Create(target.Handle, windowsMessage, New IntPtr(value), IntPtr.Zero)})
    End Sub

    Public Sub Focus(form As Form, name As String)
        form.Controls(name).Focus()
        Pump()
    End Sub

    ''' <summary>Opens the main screen, runs test on it, and closes it.</summary>
    Public Sub WithMain(test As Action(Of mFrmH8402NE))
        Dim main As New mFrmH8402NE
        main.Show()
        Pump()
        Try
            test(main)
        Finally
            If Not main.IsDisposed Then main.Close()
        End Try
    End Sub

    ''' <summary>Presses F9 on the main screen's title box titleBox and runs inside on the format dialog.</summary>
    Public Sub WithFormat(main As mFrmH8402NE, titleBox As String, inside As Action(Of mFrmH8402NE_F))
        Focus(main, titleBox)
        WhileModal(Sub() Press(main, Keys.F9), Sub(modal) inside(CType(modal, mFrmH8402NE_F)))
    End Sub

    ''' <summary>
    ''' Runs trigger, and inside on the modal form it opens (titled title, or the format dialog when
    ''' title is Nothing) once that form is shown; the form is closed afterwards if inside left it open.
    ''' </summary>
    Public Sub WhileModal(trigger As Action, inside As Action(Of Form), Optional title As String = Nothing)
        Dim failure As Exception = Nothing
        Dim seen As Boolean = False
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim modal As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(
                    Function(f) f.Visible AndAlso If(title Is Nothing, TypeOf f Is mFrmH8402NE_F, f.Text = title))
                If modal Is Nothing Then Return
                timer.Stop()
                seen = True
                Pump()
                Try
                    inside(modal)
                Catch ex As Exception
                    failure = ex
                End Try
                If Not modal.IsDisposed AndAlso modal.Visible Then modal.Close()
            End Sub
        timer.Start()
        trigger()
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception("inside the modal form", failure)
        Assert.True(seen, "no modal form opened")
    End Sub
End Module

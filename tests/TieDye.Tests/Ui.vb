Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program as a user does: signs in through LoginFrm, answers the message boxes the
''' code shows (recording their text) and lets dialogs opened with ShowDialog be handled.
''' </summary>
Public Module Ui
    ''' <summary>Texts of the message boxes shown since the last Boxes.Clear.</summary>
    Public Boxes As New List(Of String)
    ''' <summary>Answer given to the next message boxes (Yes also closes an OK box).</summary>
    Public Answer As DialogResult = DialogResult.Yes
    ''' <summary>Called with each modal form (not a message box) shown by the code under test.</summary>
    Public OnDialog As Action(Of Form)
    ''' <summary>The first failure inside a dialog handler; CloseAll throws it again.</summary>
    Public DialogFailure As Exception
    Private WithEvents Watch As Timer

    Sub New()
        ' TIEDYE_SQL points the tests at a stand-in on another port (several on one machine).
        Dim server = Environment.GetEnvironmentVariable("TIEDYE_SQL")
        If server <> "" Then
            TieDye.My.MySettings.Default("cnnstring") = "Data Source=" & server & ";Initial Catalog=TieDyeDb;User ID=sa;Password=x;Encrypt=False"
        End If
        Environment.CurrentDirectory = IO.Path.GetDirectoryName(GetType(TieDye.MainFrm).Assembly.Location)
    End Sub

    Private Sub Watch_Tick(sender As Object, e As EventArgs) Handles Watch.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name = "MessageBoxForm" Then
                Boxes.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Answer
            ElseIf f.Modal AndAlso OnDialog IsNot Nothing AndAlso f.Visible Then
                Dim handler = OnDialog
                OnDialog = Nothing
                handler(f)
            End If
        Next
    End Sub

    ''' <summary>Starts answering message boxes on this thread.</summary>
    Public Sub Watching()
        If Watch Is Nothing Then Watch = New Timer With {.Interval = 50}
        Boxes.Clear()
        Answer = DialogResult.Yes
        OnDialog = Nothing
        DialogFailure = Nothing
        Watch.Start()
    End Sub

    ''' <summary>
    ''' Runs act on the next modal form of type T once it shows, outside the timer that found it, so
    ''' that message boxes and dialogs it opens are answered too. A failure ends the form and is kept.
    ''' </summary>
    Public Sub OnForm(Of T As Form)(act As Action(Of T))
        OnDialog = Sub(f)
                       If TypeOf f IsNot T Then
                           OnForm(act)
                           Return
                       End If
                       f.BeginInvoke(New MethodInvoker(Sub()
                                                           Try
                                                               act(CType(f, T))
                                                           Catch ex As Exception
                                                               If DialogFailure Is Nothing Then DialogFailure = ex
                                                               f.Dispose()
                                                           End Try
                                                       End Sub))
                   End Sub
    End Sub

    ''' <summary>Throws again a failure inside a dialog handler.</summary>
    Public Sub Rethrow()
        Dim ex = DialogFailure
        DialogFailure = Nothing
        If ex IsNot Nothing Then Throw New Exception("in a dialog: " & ex.Message, ex)
    End Sub

    ''' <summary>Runs the message loop for a while so that loads, timers and paints happen.</summary>
    Public Sub Pump(Optional ms As Integer = 200)
        Dim t = Now.AddMilliseconds(ms)
        Do While Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Signs in through the sign-in form as the seeded user, which opens MainFrm.</summary>
    Public Function SignIn(Optional user As String = "admin", Optional pwd As String = "admin") As TieDye.LoginFrm
        Watching()
        Dim f As New TieDye.LoginFrm
        f.Show()
        f.txt_user.Text = user
        f.txt_pwd.Text = pwd
        f.btn_OK.PerformClick()
        Pump()
        Return f
    End Function

    ''' <summary>Opens a screen from its launcher icon on the main window and returns it.</summary>
    Public Function Open(name As String) As Form
        Dim ic = TieDye.My.MyProject.Forms.MainFrm.FlowLayoutPanel1.Controls.OfType(Of TieDye.icon).First(Function(i) i.P_frm = name)
        TieDye.DoForm(ic.P_frm)
        Pump()
        Return Application.OpenForms(name)
    End Function

    ''' <summary>Runs one query on the database the program uses.</summary>
    Public Function Scalar(sql As String, ParamArray args() As Object) As Object
        Using cnn As New SqlClient.SqlConnection(TieDye.getcnnstr)
            Using cmd As New SqlClient.SqlCommand(sql, cnn)
                For i = 0 To args.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, args(i))
                Next
                cnn.Open()
                Return cmd.ExecuteScalar
            End Using
        End Using
    End Function

    ''' <summary>Runs one query on the database the program uses and returns its rows.</summary>
    Public Function Table(sql As String, ParamArray args() As Object) As DataTable
        Dim t As New DataTable
        Using da As New SqlClient.SqlDataAdapter(sql, TieDye.getcnnstr)
            For i = 0 To args.Length - 1
                da.SelectCommand.Parameters.AddWithValue("@p" & i, args(i))
            Next
            da.Fill(t)
        End Using
        Return t
    End Function

    ''' <summary>Sets an option of the signed-in session (SysOptionTB) and returns the old value.</summary>
    Public Function SetOption(name As String, value As Object) As Object
        TieDye.SysOptionTB.Columns(name).ReadOnly = False
        SetOption = TieDye.SysOptionTB.Rows(0)(name)
        TieDye.SysOptionTB.Rows(0)(name) = value
    End Function

    ''' <summary>Closes every form the test left open.</summary>
    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).Reverse.ToList
            f.Close()
        Next
        Pump(100)
        ' Finalizers run now, while this thread waits: Mono's drawing library is not safe when a
        ' finalizer frees fonts and windows on its own thread while this one draws.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Rethrow()
    End Sub
End Module

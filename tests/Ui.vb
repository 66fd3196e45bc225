Imports System.IO
Imports System.Reflection

''' <summary>
''' Test helpers: a clean database and fresh forms for each test, message boxes answered as a user
''' would (the next queued button, else OK) and recorded as "caption|text", and checks.
''' </summary>
Module Ui
    Public Answers As New Queue(Of DialogResult)
    Public Shown As New List(Of String)
    Public Later As New Queue(Of Action)
    Public Failure As Exception
    Private WithEvents Ticker As Timer

    Sub Reset()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        kssq.My.MyProject.Forms.Fm1 = Nothing
        kssq.My.MyProject.Forms.data = Nothing
        kssq.My.MyProject.Forms.fm_award = Nothing
        kssq.My.MyProject.Forms.about = Nothing
        File.Copy(Db("kssq.clean.mdb"), Db("kssq.mdb"), True)
        Answers.Clear() : Shown.Clear() : Later.Clear() : Failure = Nothing
        If Ticker Is Nothing Then Ticker = New Timer With {.Interval = 30} : Ticker.Start()
    End Sub

    Function Db(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Shown.Add(f.Text & "|" & text.GetValue(f))
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
                Exit Sub
            End If
        Next
        If Later.Count > 0 Then
            Try
                Later.Dequeue()()
            Catch ex As Exception
                Failure = ex
            End Try
        End If
    End Sub

    ''' <summary>Lets queued events, message boxes and Later actions run.</summary>
    Sub Pump(Optional ByVal ms As Integer = 200)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(ms)
        Do While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Sub Check(ByVal ok As Boolean, ByVal what As String)
        If Not ok Then Throw New Exception("check failed: " & what)
    End Sub

    Sub Same(ByVal expected As Object, ByVal actual As Object, ByVal what As String)
        If Not Object.Equals(expected, actual) Then Throw New Exception(what & ": expected <" & expected & "> but was <" & actual & ">")
    End Sub

    ''' <summary>Asserts the captions of the message boxes shown since the last call, then forgets them.</summary>
    Sub Messages(ByVal ParamArray captions As String())
        Dim seen As String() = Shown.Select(Function(s) s.Split("|"c)(0)).ToArray()
        Same(String.Join(", ", captions), String.Join(", ", seen), "message boxes (" & String.Join(" / ", Shown.ToArray()) & ")")
        Shown.Clear()
    End Sub
End Module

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

    ''' <summary>The main window as the program shows it.</summary>
    Function MainWindow() As kssq.Fm1
        Dim f As kssq.Fm1 = kssq.My.MyProject.Forms.Fm1
        f.Show()
        Pump(100)
        Return f
    End Function

    ''' <summary>The data window, opened from the main window's toolbar.</summary>
    Function DataWindow() As kssq.data
        MainWindow().Tool_data.PerformClick()
        Pump(100)
        Return CType(Application.OpenForms("data"), kssq.data)
    End Function

    ''' <summary>
    ''' Chooses the period in the list: the expiry check runs, shows its message and locks the box. The
    ''' test goes on behind it with the period in the box and S_time_yn(1).
    ''' </summary>
    Sub ChoosePeriod(ByVal f As kssq.Fm1, ByVal period As String)
        f.Cbx_qnum.SelectedIndex = f.Cbx_qnum.FindStringExact(period)
        Pump(100)
        Check(Shown.Count = 1 AndAlso Shown(0).StartsWith("该升级了..."), "the upgrade message first")
        Shown.Clear()
        f.Cbx_qnum.DropDownStyle = ComboBoxStyle.DropDown
        f.Cbx_qnum.Text = period
        f.S_time_yn(1)
    End Sub

    ''' <summary>Types fifteen numbers into T1-T15.</summary>
    Sub Enter(ByVal f As kssq.Fm1, ByVal numbers As String)
        Dim boxes As TextBox() = {f.T1, f.T2, f.T3, f.T4, f.T5, f.T6, f.T7, f.T8, f.T9, f.T10, f.T11, f.T12, f.T13, f.T14, f.T15}
        Dim n As String() = numbers.Split(" "c)
        For k As Integer = 0 To 14
            boxes(k).Text = n(k)
        Next
    End Sub

    ''' <summary>Chooses a period, enters the draws and confirms the calculation, as a user does.</summary>
    Sub Calculate(ByVal f As kssq.Fm1, ByVal period As String, ByVal numbers As String)
        ChoosePeriod(f, period)
        Shown.Clear()
        Enter(f, numbers)
        Answers.Enqueue(DialogResult.OK)
        f.Btn_ok.PerformClick()
        Pump(100)
    End Sub

    ''' <summary>Saves draws ("period reds blue") straight to the database.</summary>
    Sub SaveDraws(ByVal ParamArray draws As String())
        Dim ds As New kssq.kssqDataSet
        Dim ta As New kssq.kssqDataSetTableAdapters.tbTableAdapter
        ta.FillBy2(ds.tb)
        For Each d As String In draws
            ds.tb.FindBysnid(d.Substring(0, 7))(1) = d.Substring(8, 17)
            ds.tb.FindBysnid(d.Substring(0, 7))(2) = d.Substring(26)
        Next
        ta.Update(ds.tb)
    End Sub

    ''' <summary>Reads one row of the database afresh.</summary>
    Function Stored(ByVal snid As String) As DataRow
        Dim ds As New kssq.kssqDataSet
        Call New kssq.kssqDataSetTableAdapters.tbTableAdapter().FillBy2(ds.tb)
        Return ds.tb.FindBysnid(snid)
    End Function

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

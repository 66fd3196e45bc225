Imports kssq

''' <summary>
''' Runs the program's own entry point while a queued action, run by the test ticker once the main
''' window is up, records its title, row count and first period, then closes it so the checks below
''' can run.
''' </summary>
Module StartTests
    ' Must run last: it runs the program as kssq.exe does, which ends with the application.
    Public Sub TestZ_ProgramStartsShowsDrawsAndClosesAfterOneQuestion()
        Dim title As String = Nothing, rows As Integer = -1, first As String = Nothing
        Later.Enqueue(Sub()
                          Dim f As Fm1 = CType(Application.OpenForms("Fm1"), Fm1)
                          title = f.Text
                          rows = f.KssqDataSet1.tb.Rows.Count
                          first = f.KssqDataSet1.tb.Rows(0)("snid").ToString()
                          ' Posting the close lets the ticker's handler return before the window
                          ' shuts.
                          f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                      End Sub)
        ' Blocks until the main window closes.
        GetType(Fm1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        Same("大亨双色球算号器 v5.50", title, "title")
        Same(116, rows, "rows")
        Same("2009039", first, "first draw")
        Messages("有谱了...")
    End Sub
End Module

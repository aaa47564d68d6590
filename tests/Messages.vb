Module Messages

    ''' <summary>Processes window messages until done is true or ten seconds have passed.</summary>
    Public Sub PumpUntil(done As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(10)
        While Not done() AndAlso Date.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module

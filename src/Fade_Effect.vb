''' <summary>
''' Fades the scan-completed notice (Form7's default instance) in and out in a few short steps.
''' </summary>
Module Fade_Effect

    Public Sub FadeIn()
        For i As Integer = 0 To 5
            Form7.Opacity = i / 5
            Threading.Thread.Sleep(20)
        Next
    End Sub

    Public Sub FadeOut()
        For i As Integer = 5 To 0 Step -1
            Form7.Opacity = i / 5
            Threading.Thread.Sleep(20)
        Next
    End Sub
End Module

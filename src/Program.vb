''' <summary>
''' Starts Form1, the planner, or Form2, the floor-plan form, when the first argument is "Form2".
''' </summary>
Module Program
    <STAThread()>
    Sub Main(ByVal args() As String)
        If args.Length > 0 AndAlso args(0) = "Form2" Then
            Application.Run(New Form2)
        Else
            Application.Run(New Form1)
        End If
    End Sub
End Module

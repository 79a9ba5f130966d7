''' <summary>
''' Named integer codes for processing stages. MeasureUnit.ProcessMethod defaults to PreProcess,
''' which is 0.
''' </summary>
Friend Class PMC
    Friend Const PreProcess As Integer = 0
    Friend Const Process As Integer = 1
    Friend Const PostProcess As Integer = 2

End Class

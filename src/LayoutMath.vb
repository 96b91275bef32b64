''' <summary>
''' Small sums for the report layout: the row height is taken from the tallest of its columns.
''' </summary>
Module LayoutMath

    ''' <summary>
    ''' The largest of the given heights or line counts.
    ''' </summary>
    Public Function Largest(ByVal ParamArray values() As Integer) As Integer
        Return values.Max()
    End Function

    ''' <summary>
    ''' The largest of three heights or line counts.
    ''' </summary>
    Public Function Max3(ByVal a As Integer, ByVal b As Integer, ByVal c As Integer) As Integer
        Return Largest(a, b, c)
    End Function

End Module

Module modPublicVars
    'Declare Public Constants, Variables, Arrays and Structures used throughout program.

    Structure xyz2drow
        Dim ElementSymbol As String
        ''' <summary>
        ''' Coordinates are kept as text, so numeric use needs parsing first.
        ''' </summary>
        Dim cdata1 As String
        Dim cdata2 As String
        Dim cdata3 As String
    End Structure

    ''' <summary>
    ''' Handle number for FileOpen; Visual Basic allows 1 to 255, unused while open.
    ''' </summary>
    Public XYZfilenum As Integer = 1
    Public XYZfile As String
    Public OffsetValue As Integer
    Public OutputFileName As String
    Public Line1 As String
    Public Line2 As String
    Public IndexCounter As Integer
    Public NumberOfRowsInFile As Integer
End Module

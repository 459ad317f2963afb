Module Module1
    ''' <summary>
    ''' MyPuasson and both handlers share this; P reflects its latest value.
    ''' </summary>
    Public Ljambda As Double
    'Declare Puasson array
    Public P(11111) As Double


End Module

''' <summary>
''' Holds program-wide state as public module fields, which any code in the project can read or
''' write unqualified. There are no methods, so Object and String fields start as Nothing and Short
''' fields as zero until other code assigns them.
''' </summary>
Module Module1


    Public w1 As Object
    Public wstr As String
    Public tsd2 As Object
    Public ted2 As String
    Public picname As String
    Public StartName As String
    Public NameFileForInput As String
    Public vl1511 As Object
    Public vl1512 As Object
    Public vl1513 As String
    Public vl1521 As Object
    Public vl1522 As Object
    Public vl1523 As String
    Public vl153 As String
    Public vl154 As String
    Public vl1551 As Object
    Public vl1552 As String
    Public vl1913 As Object
    ''' <summary>
    ''' One As clause applies to every name in the list, so all three are Object.
    ''' </summary>
    Public vl1911, vl1912, vl1914 As Object
    Public vl1915 As String

    ''' <summary>
    ''' Every name here is Object through the shared As clause.
    ''' </summary>
    Public vl1016, vl1014, vl1012, vl1010, vl108, vl106, vl104, vl102, vl101, vl103, vl105, vl107, vl109, vl1011, vl1013, vl1015, vl1017 As Object
    Public vl1018 As String

    Public is2, is4 As Object
    ''' <summary>
    ''' Both is6 and picnumber are Short.
    ''' </summary>
    Public is6, picnumber As Short

    Public prov, prov2 As Object
    Public prov3 As Short
    Public VR As Short
    Public VidRas As Short
    Public NewOld As Short
    Public VidShemi As Short
    Public com4 As Short

    Public PromFileForInput As String
    Public NameIshDan As String


    ''' <summary>
    ''' Typed as Object, so member calls on these bind late, and a wrong member name fails only at
    ''' run time.
    ''' </summary>
    Public objWord As Object
    Public objDoc As Object

End Module

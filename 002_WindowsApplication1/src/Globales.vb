''' <summary>
''' Values shared by the forms: the current mode and its list file, and both halves of the term
''' shown last.
''' </summary>
Module Globales
    Public GModoactual As String
    Public GArchivo As String
    Public eningles As String
    Public encastellano As String
    Public solounavez As Boolean
End Module

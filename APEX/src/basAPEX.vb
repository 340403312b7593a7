Option Strict Off
Option Explicit On
''' <summary>
''' Declares an empty module with no fields, procedures or types.
''' </summary>
Module basAPEX
End Module

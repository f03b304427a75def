Public Class SWFileVersion
    ''' <summary>
    ''' Const values are copied into callers at compile time, so rebuild dependents after changing.
    ''' </summary>
    Public Const Version As String = "2020.1.0.0009"
    Public Const Fileversion As String = "2020.1.0.0009"
    Public Const Company As String = "SolidWorks"
    Public Const Copyright As String = "Copyright © 2004-2019, DrariVia Corporation.  All rights reserved."
    Public Const Trademark As String = "DrariVia is a trademark of DrariVia Corporation"
    Public Sub New()

    End Sub
    Public Sub Reserved()
    End Sub
End Class

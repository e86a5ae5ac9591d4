' Stand-in for the VB6 compatibility library's data environment base class, built only where the
' OS is not Windows: the collections that a data environment registers its connections, commands
' and recordsets in.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Class BaseDataEnvironment
        Protected m_Connections As New Microsoft.VisualBasic.Collection()
        Protected m_Commands As New Microsoft.VisualBasic.Collection()
        Protected m_Recordsets As New Microsoft.VisualBasic.Collection()
    End Class

End Namespace

''' <summary>
''' The program's title and version, read from the attributes that the project file gives the
''' assembly.
''' </summary>
Public Class AssemblyInfo
    Private ReadOnly Asm As System.Reflection.Assembly = GetType(AssemblyInfo).Assembly

    Public ReadOnly Property Title() As String
        Get
            Return CType(Attribute.GetCustomAttribute(Asm, GetType(System.Reflection.AssemblyTitleAttribute)), System.Reflection.AssemblyTitleAttribute).Title
        End Get
    End Property

    Public ReadOnly Property Version() As String
        Get
            Return Asm.GetName().Version.ToString()
        End Get
    End Property
End Class

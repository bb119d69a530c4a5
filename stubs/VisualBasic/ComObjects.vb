' Stand-in for the COM side of Microsoft.VisualBasic's CreateObject and GetObject, which Mono cannot
' do (there is no COM here): they make the program's class whose ProgId attribute or full name fits.
' Compiled into the program itself, so the program's own calls reach it first.
Imports System.Reflection
Imports System.Runtime.InteropServices

Module ComObjects

    Function CreateObject(ProgId As String, Optional ServerName As String = "") As Object
        Dim comClass As Type = FindComClass(ProgId)
        If comClass Is Nothing Then Throw New Exception("Cannot create ActiveX component.")
        Return Activator.CreateInstance(comClass)
    End Function

    ''' <summary>A moniker such as "winmgmts:{...}!\\.\root\cimv2" names its class before the colon.</summary>
    Function GetObject(Optional PathName As String = Nothing, Optional [Class] As String = Nothing) As Object
        If String.IsNullOrEmpty([Class]) Then [Class] = PathName.Split(":"c)(0)
        Return CreateObject([Class])
    End Function

    ''' <summary>Looks in the program and the libraries beside it.</summary>
    Private Function FindComClass(name As String) As Type
        Dim assemblies As New List(Of Assembly) From {GetType(ComObjects).Assembly}
        For Each library In IO.Directory.GetFiles(IO.Path.GetDirectoryName(GetType(ComObjects).Assembly.Location), "*.dll")
            Try
                assemblies.Add(Assembly.LoadFrom(library))
            Catch ex As Exception
            End Try
        Next
        For Each candidate In assemblies
            Dim types As Type()
            Try
                types = candidate.GetExportedTypes()
            Catch ex As Exception
                Continue For
            End Try
            For Each t In types
                Dim progIdAttribute = t.GetCustomAttribute(Of ProgIdAttribute)()
                If (progIdAttribute IsNot Nothing AndAlso String.Equals(progIdAttribute.Value, name, StringComparison.OrdinalIgnoreCase)) OrElse
                   String.Equals(t.FullName, name, StringComparison.OrdinalIgnoreCase) Then Return t
            Next
        Next
        Return Nothing
    End Function
End Module

''' <summary>
''' Wraps the page's ASP.NET string resource into a .res file, the Win32 resource (type 0xEBB,
''' name 101, language 0) that Mono's TemplateControl.ReadStringResource reads from App.dll.
''' </summary>
Public Class WriteStringResource
    Implements ITask

    Public Property BuildEngine As IBuildEngine Implements ITask.BuildEngine
    Public Property HostObject As ITaskHost Implements ITask.HostObject

    <Required>
    Public Property Source As String

    <Required>
    Public Property Output As String

    Public Function Execute() As Boolean Implements ITask.Execute
        Dim data As Byte() = File.ReadAllBytes(Source)
        Using writer As New BinaryWriter(File.Create(Output))
            ' The empty entry that opens every .res file.
            writer.Write(0) : writer.Write(32)
            writer.Write(&HFFFFUS) : writer.Write(0US) : writer.Write(&HFFFFUS) : writer.Write(0US)
            writer.Write(0) : writer.Write(0US) : writer.Write(0US) : writer.Write(0) : writer.Write(0)
            ' The string resource: data size, header size, type, name, version, flags, language.
            writer.Write(data.Length) : writer.Write(32)
            writer.Write(&HFFFFUS) : writer.Write(&HEBBUS) : writer.Write(&HFFFFUS) : writer.Write(101US)
            writer.Write(0) : writer.Write(&H30US) : writer.Write(0US) : writer.Write(0) : writer.Write(0)
            writer.Write(data)
            writer.Write(New Byte((4 - data.Length Mod 4) Mod 4 - 1) {})
        End Using
        Return True
    End Function
End Class

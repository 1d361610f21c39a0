Imports DesignWrapper
Imports SelvaNex.AceView

''' <summary>
''' Plays the designer's part: hands one object to frmEdit, prints it back, then shows frmOptions.
''' The object's kind is the first argument as an eObject name, Text when there is none.
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        Dim kind As eObject = eObject.Text
        If args.Length > 0 Then kind = CType([Enum].Parse(GetType(eObject), args(0), True), eObject)
        Dim obj As New CObject With {.Name = "Object1", .X = 10, .Y = 20, .W = 100, .H = 50,
            .Data = "Sample", .Format = "0.00", .Attrib = "Bold=1", .Type = kind}

        Dim edit As New frmEdit()
        edit.SetObject(obj)
        edit.ShowDialog()
        Console.WriteLine("Dirty=" & edit.Dirty)
        Console.WriteLine("Name=" & obj.Name)
        Console.WriteLine("X=" & obj.X)
        Console.WriteLine("Y=" & obj.Y)
        Console.WriteLine("W=" & obj.W)
        Console.WriteLine("H=" & obj.H)
        Console.WriteLine("Data=" & obj.Data)
        Console.WriteLine("Format=" & obj.Format)
        Console.WriteLine("Attrib=" & obj.Attrib)

        Dim options As New frmOptions()
        options.ShowDialog()
        Console.WriteLine("Options Dirty=" & options.Dirty)
    End Sub
End Module

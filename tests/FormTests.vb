Imports System.Windows.Forms
Imports SelvaNex.AceView
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test builds a real frmEdit, finds its child controls by name through Controls(name), and
''' checks the form's caption, which fields are turned on, and what OK or Cancel leaves in the
''' CObject.
''' </summary>
Public Class EditTests
    ''' <summary>
    ''' Every field gets a different value (X=1, Y=2, W=30, H=40), so each assertion can tell which
    ''' field a text box shows.
    ''' </summary>
    Private Shared Function MakeObject(ByVal kind As eObject) As CObject
        Return New CObject With {.Name = "Box1", .X = 1, .Y = 2, .W = 30, .H = 40,
            .Data = "Hello", .Format = "0.00", .Attrib = "Bold=1; FontName=Arial", .Type = kind}
    End Function

    ''' <summary>
    ''' SetObject comes before Show. The form opens modelessly so the test keeps control and can
    ''' read and change its fields. The caller disposes the form with Using.
    ''' </summary>
    Private Shared Function Open(ByVal obj As CObject) As frmEdit
        Dim form As New frmEdit()
        form.SetObject(obj)
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub OpenFillsTheFieldsFromTheObject()
        Using form As frmEdit = Open(MakeObject(eObject.Table))
            Assert.Equal("Edit Object - Table", form.Text)
            Assert.NotEqual(0, CType(form.Controls("lstFont"), ListBox).Items.Count)
            Dim expected() As String = {"Box1", "1", "2", "30", "40", "Hello", "0.00", "Bold=1; FontName=Arial"}
            Dim names() As String = {"txtName", "txtX", "txtY", "txtW", "txtH", "txtData", "txtFormat", "txtAttributes"}
            ' names(i) is paired with expected(i). Numbers are compared as text, so X=1 must show
            ' as "1".
            For i As Integer = 0 To names.Length - 1
                Assert.Equal(expected(i), form.Controls(names(i)).Text)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData(eObject.Text, "Text", True, False, True)>
    <InlineData(eObject.Table, "Table", True, True, True)>
    <InlineData(eObject.Image, "Image", True, False, False)>
    <InlineData(eObject.Rectangle, "Rectangle", False, False, False)>
    <InlineData(eObject.Custom, "Custom", True, True, False)>
    Public Sub EachKindTurnsOnOnlyItsFields(ByVal kind As eObject, ByVal title As String,
                                            ByVal data As Boolean, ByVal format As Boolean, ByVal font As Boolean)
        ' Each row says whether the data field, the format field and the font list are on for that
        ' kind. For example, Rectangle turns all three off. W and H stay disabled for all five
        ' kinds listed.
        Using form As frmEdit = Open(MakeObject(kind))
            Assert.Equal("Edit Object - " + title, form.Text)
            Assert.Equal(data, form.Controls("txtData").Enabled)
            Assert.Equal(format, form.Controls("txtFormat").Enabled)
            Assert.Equal(font, form.Controls("lstFont").Visible)
            Assert.False(form.Controls("txtW").Enabled)
            Assert.False(form.Controls("txtH").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OkWritesTheFieldsBackToTheObject()
        Dim obj As CObject = MakeObject(eObject.Table)
        Using form As frmEdit = Open(obj)
            form.Controls("txtName").Text = "Box2"
            form.Controls("txtX").Text = "5"
            form.Controls("txtY").Text = "6"
            form.Controls("txtW").Text = "70"
            form.Controls("txtH").Text = "80"
            form.Controls("txtData").Text = "World"
            form.Controls("txtFormat").Text = "#"
            form.Controls("txtAttributes").Text = "Italic=1"
            ' PerformClick runs the OK handler before the next line runs, so Dirty can be checked
            ' at once.
            CType(form.Controls("btnOK"), Button).PerformClick()
            Assert.True(form.Dirty)
        End Using
        ' The form is disposed by now and the object still holds the new values, so OK wrote them
        ' into the object itself.
        Assert.Equal({5.0, 6.0, 70.0, 80.0}, {obj.X, obj.Y, obj.W, obj.H})
        Assert.Equal({"Box2", "World", "#", "Italic=1"}, {obj.Name, obj.Data, obj.Format, obj.Attrib})
    End Sub

    <Fact>
    Public Sub OkWithANonNumberWarnsAndChangesNothing()
        Dim obj As CObject = MakeObject(eObject.Table)
        ' The timer ticks inside the message loop of the warning box that OK opens. It closes
        ' whichever open form is not the edit form and records that a warning appeared. Without
        ' it, PerformClick would wait on the box.
        Using edit As frmEdit = Open(obj), closer As New Timer With {.Interval = 200}
            Dim warned As Boolean = False
            AddHandler closer.Tick, Sub()
                                        For Each shown As Form In Application.OpenForms
                                            If shown IsNot edit Then
                                                warned = True
                                                shown.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            edit.Controls("txtName").Text = "Box2"
            ' An empty Y is not a number. Name is also changed, so the test can check that no
            ' field is written back, not even a valid one.
            edit.Controls("txtY").Text = ""
            closer.Start()
            CType(edit.Controls("btnOK"), Button).PerformClick()
            Assert.True(warned)
            Assert.False(edit.Dirty)
            ' The form must stay open after the warning, so the user can correct the field.
            Assert.True(edit.Visible)
        End Using
        Assert.Equal("Box1", obj.Name)
        Assert.Equal(2.0, obj.Y)
    End Sub

    <Fact>
    Public Sub CancelLeavesTheObjectAsItWas()
        Dim obj As CObject = MakeObject(eObject.Table)
        Using form As frmEdit = Open(obj)
            form.Controls("txtX").Text = "5"
            form.Controls("txtData").Text = "World"
            ' Both fields were edited first, so the test can check that Cancel writes none of the
            ' edits back.
            CType(form.Controls("btnCancel"), Button).PerformClick()
            Assert.False(form.Dirty)
        End Using
        Assert.Equal(1.0, obj.X)
        Assert.Equal("Hello", obj.Data)
    End Sub

    <Theory>
    <InlineData("Bold=1; FontName=Arial")>
    <InlineData("Bold=1")>
    Public Sub FontPickReplacesTheFontNameEntry(ByVal attrib As String)
        Using form As frmEdit = Open(MakeObject(eObject.Text))
            Dim fonts As ListBox = CType(form.Controls("lstFont"), ListBox)
            form.Controls("txtAttributes").Text = attrib
            ' Selecting the first font changes the attribute text. With or without an old FontName
            ' entry, the text must become "Bold=1;FontName=" plus that font, so "Bold=1;
            ' FontName=Arial" loses its space and its Arial entry.
            fonts.SelectedIndex = 0
            Assert.Equal("Bold=1;FontName=" + CStr(fonts.Items(0)), form.Controls("txtAttributes").Text)
        End Using
    End Sub
End Class

Public Class OptionsTests
    <Theory>
    <InlineData("btnOK", True)>
    <InlineData("btnCancel", False)>
    Public Sub OnlyOkLeavesDirty(ByVal button As String, ByVal dirty As Boolean)
        ' Each button is clicked on a fresh form, and only OK may leave Dirty true.
        Using form As New frmOptions()
            form.Show()
            CType(form.Controls(button), Button).PerformClick()
            Assert.Equal(dirty, form.Dirty)
        End Using
    End Sub
End Class

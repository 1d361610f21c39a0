' Edits one AceView object through text boxes. The caller passes the object with SetObject before
' the form loads. Load then fills the font list and copies the object's fields into the boxes,
' enabling only the fields that suit its type. OK checks the numbers, writes every box back to the
' object and sets Dirty. Picking a font rewrites the FontName entry in the semicolon-separated
' attributes text.
Imports System.Drawing.Text

Public Class frmEdit
    Private m_obj As SelvaNex.AceView.CObject = Nothing
    ''' <summary>
    ''' Becomes True only when OK gets past number checking; SetObject and Cancel reset it to False.
    ''' </summary>
    Private m_bDirty As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Interface "
    Public ReadOnly Property Dirty() As Boolean
        Get
            Return m_bDirty
        End Get
    End Property

    ''' <summary>
    ''' Must run before the form loads, because Load reads m_obj once to fill the boxes.
    ''' </summary>
    Public Sub SetObject(ByVal obj As SelvaNex.AceView.CObject)
        m_obj = obj
        m_bDirty = False
    End Sub
#End Region

#Region " Form Load "
    Private Sub frmEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Family names are added in the order of the Families array, and the collection is
        ' disposed once they are copied.
        Dim installedFonts As New InstalledFontCollection
        For i As Integer = 0 To installedFonts.Families.Length - 1
            Me.lstFont.Items.Add(installedFonts.Families(i).Name)
        Next
        installedFonts.Dispose()
        Me.lstFont.SetSelected(0, False)


        If m_obj IsNot Nothing Then
            SetObjectParams(m_obj)
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Every type-specific control is first turned off, and the Select turns back on only what that
    ''' type uses. For example, Table enables Data, Format and the font list, Image enables only
    ''' Data, and lines, shapes and OLE keep all of them off. The title bar ends with the chosen
    ''' type word.
    ''' </summary>
    Private Sub SetObjectParams(ByVal obj As SelvaNex.AceView.CObject)
        txtName.Text = m_obj.Name
        txtX.Text = m_obj.X.ToString
        txtY.Text = m_obj.Y.ToString
        txtW.Text = m_obj.W.ToString
        txtH.Text = m_obj.H.ToString
        txtData.Text = m_obj.Data
        txtAttributes.Text = m_obj.Attrib
        txtFormat.Text = m_obj.Format
        txtData.Enabled = False
        txtFormat.Enabled = False
        lblData.Enabled = False
        lblFormat.Enabled = False
        lblFont.Visible = False
        lstFont.Visible = False
        lblW.Enabled = False
        txtW.Enabled = False
        lblH.Enabled = False
        txtH.Enabled = False

        Dim sType As String
        Select Case obj.Type
            Case eObject.String 'String
                sType = "String"
                txtData.Enabled = True
                lblData.Enabled = True
                lblFont.Visible = True
                lstFont.Visible = True
            Case eObject.Text  ' Text
                sType = "Text"
                txtData.Enabled = True
                lblData.Enabled = True
                lblFont.Visible = True
                lstFont.Visible = True
            Case eObject.Table  'Table
                sType = "Table"
                txtData.Enabled = True
                txtFormat.Enabled = True
                lblData.Enabled = True
                lblFormat.Enabled = True
                lblFont.Visible = True
                lstFont.Visible = True
            Case eObject.Image 'Image
                sType = "Image"
                txtData.Enabled = True
                lblData.Enabled = True
            Case eObject.HorzLine 'Horiz. Line
                sType = "HorzLine"
            Case eObject.VertLine  'Vert. Line
                sType = "VertLine"
            Case eObject.Rectangle  'Rectangle
                sType = "Rectangle"
            Case eObject.Ellipse   'Ellipse
                sType = "Ellipse"
            Case eObject.Polygon 'Polygon
                sType = "PolyObject"
                txtData.Enabled = True
                txtFormat.Enabled = True
                lblData.Enabled = True
                lblFormat.Enabled = True
            Case eObject.OLE   'OLE
                sType = "OLE"
            Case eObject.Custom  'Custom
                sType = "Custom"
                txtData.Enabled = True
                txtFormat.Enabled = True
                lblData.Enabled = True
                lblFormat.Enabled = True
        End Select
        Me.Text = "Edit Object - " + sType

    End Sub

    ''' <summary>
    ''' Leaves the object untouched, so a caller reading Dirty sees False.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        m_bDirty = False
        Me.Close()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Every box is checked before anything is written, so text that is not a number keeps the
        ' dialog open with the object and Dirty as they were.
        If Not (IsNumeric(txtX.Text) AndAlso IsNumeric(txtY.Text) AndAlso IsNumeric(txtW.Text) AndAlso IsNumeric(txtH.Text)) Then
            MsgBox("X, Y, W and H must be numbers.", MsgBoxStyle.Exclamation)
            Return
        End If
        ' Disabled boxes still hold the values loaded from the object, so writing all eight fields
        ' leaves unused ones as they were.
        m_bDirty = True
        m_obj.Name = txtName.Text
        m_obj.X = CDbl(txtX.Text)
        m_obj.Y = CDbl(txtY.Text)
        m_obj.W = CDbl(txtW.Text)
        m_obj.H = CDbl(txtH.Text)
        m_obj.Data = txtData.Text
        m_obj.Format = txtFormat.Text
        m_obj.Attrib = txtAttributes.Text
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any existing FontName entry is removed, and the chosen family is appended as a new FontName
    ''' entry at the end.
    ''' </summary>
    Private Sub lstFont_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstFont.SelectedIndexChanged
        Dim sFont As String = CStr(Me.lstFont.SelectedItem)
        Dim sAttrib As String = txtAttributes.Text
        If sAttrib.IndexOf("FontName") >= 0 Then
            sAttrib = RemoveAttribKey(sAttrib, "FontName")
        End If
        sAttrib = sAttrib + ";FontName=" + sFont
        txtAttributes.Text = sAttrib
    End Sub

    ''' <summary>
    ''' Splits on ";", trims each entry, drops those that start with key and rejoins the rest with
    ''' ";". For example, "Bold=1; FontName=Arial" with key FontName gives "Bold=1", and the handler
    ''' then appends ";FontName=Courier".
    ''' </summary>
    Private Function RemoveAttribKey(ByVal strAttrib As String, ByVal key As String) As String
        Dim attribs() As String = strAttrib.Split(";"c)
        Dim i As Integer
        Dim attrib As String
        Dim sOut As String = ""
        For i = 0 To attribs.Length - 1
            attrib = Trim(attribs(i))
            If Not attrib.StartsWith(key) Then
                If sOut <> "" Then
                    sOut += ";"
                End If
                sOut += attrib
            End If
        Next
        Return sOut
    End Function
End Class

''' <summary>
''' The kinds of designer object that frmEdit tells apart by CObject.Type.
''' </summary>
Public Enum eObject
    [String]
    Text
    Table
    Image
    HorzLine
    VertLine
    Rectangle
    Ellipse
    Polygon
    OLE
    Custom
End Enum

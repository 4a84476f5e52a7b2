' Stand-in for the DevExpress.XtraEditors.Controls enumerations PictureSizeMode and BorderStyles,
' with the members the project uses.
Namespace DevExpress.XtraEditors.Controls
    ''' <summary>How a picture editor fits its picture.</summary>
    Public Enum PictureSizeMode
        ''' <summary>Shrinks a larger picture to fit, keeping its proportions; never enlarges.</summary>
        Squeeze
    End Enum

    ''' <summary>The border drawn around a DevExpress panel.</summary>
    Public Enum BorderStyles
        NoBorder
    End Enum
End Namespace

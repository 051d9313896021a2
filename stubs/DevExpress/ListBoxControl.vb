' Stand-in for DevExpress XtraEditors (the real library is not to be had): a list box with the
' appearance settings the forms set. SortOrder sorts its items.
Imports System.ComponentModel

Namespace Global.DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
    End Enum
End Namespace

Namespace Global.DevExpress.XtraEditors
    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
    End Class

    ''' <summary>Colours and font that the list takes on as they are set.</summary>
    Public Class AppearanceObject
        Private ReadOnly owner_ As Control
        Friend Sub New(ByVal owner As Control)
            owner_ = owner
        End Sub
        Public ReadOnly Property Options As New AppearanceOptions
        Public Property BackColor As Color
            Get
                Return owner_.BackColor
            End Get
            Set(ByVal value As Color)
                owner_.BackColor = value
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return owner_.ForeColor
            End Get
            Set(ByVal value As Color)
                owner_.ForeColor = value
            End Set
        End Property
        Public Property Font As Font
            Get
                Return owner_.Font
            End Get
            Set(ByVal value As Font)
                owner_.Font = value
            End Set
        End Property
    End Class

    Public Class LookAndFeelHolder
        Public Property SkinMaskColor As Color
        Public Property SkinMaskColor2 As Color
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            IntegralHeight = False
        End Sub
        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeelHolder

        Public Shadows Property BorderStyle As Global.DevExpress.XtraEditors.Controls.BorderStyles
            Get
                Return If(MyBase.BorderStyle = Windows.Forms.BorderStyle.None, Global.DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, Global.DevExpress.XtraEditors.Controls.BorderStyles.Simple)
            End Get
            Set(ByVal value As Global.DevExpress.XtraEditors.Controls.BorderStyles)
                ' Default and Simple both become a single-line border here, whereas in DevExpress
                ' Default follows the current look and feel.
                MyBase.BorderStyle = If(value = Global.DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Public Property SortOrder As SortOrder
            Get
                Return If(Sorted, SortOrder.Ascending, SortOrder.None)
            End Get
            Set(ByVal value As SortOrder)
                ' Any value other than None sets the WinForms Sorted flag, which only sorts
                ' ascending, so Descending sorts ascending in this stub, unlike DevExpress, whose
                ' SortOrder also sorts descending.
                Sorted = (value <> SortOrder.None)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

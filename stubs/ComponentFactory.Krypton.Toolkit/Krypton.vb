' Stand-in for the ComponentFactory.Krypton.Toolkit forms and controls, which cannot be had here.
' Only the types and members that the editor's forms use, built on plain Windows Forms controls.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonForm
        Inherits Form
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout(False)
        End Sub
    End Class

    ''' <summary>Holds the look of every Krypton control; the plain controls need nothing from it.</summary>
    Public Class KryptonManager
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonButton
        Inherits Button

        Public ReadOnly Property Values As New ButtonValues(Me)
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton

        Public ReadOnly Property Values As New ButtonValues(Me)
    End Class

    ''' <summary>The content of a button: Text and Image are what the control shows.</summary>
    Public Class ButtonValues
        Private ReadOnly _Owner As ButtonBase

        Public Sub New(ByVal owner As ButtonBase)
            _Owner = owner
        End Sub

        Public Property Text As String
            Get
                Return _Owner.Text
            End Get
            Set(ByVal value As String)
                _Owner.Text = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _Owner.Image
            End Get
            Set(ByVal value As Image)
                _Owner.Image = value
            End Set
        End Property

        Public Property ExtraText As String

        Public ReadOnly Property ImageStates As New ImageStates
    End Class

    Public Class ImageStates
        Public Property ImageCheckedNormal As Image
        Public Property ImageCheckedPressed As Image
        Public Property ImageCheckedTracking As Image
    End Class

End Namespace

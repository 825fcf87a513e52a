' Stands in for DevExpress.XtraEditors.SplitContainerControl of DevExpress WinForms: a plain working
' stand-in built on the WinForms SplitContainer (Panel1, Panel2, ISupportInitialize come from it).
Imports System.Windows.Forms

Namespace DevExpress.XtraEditors

    Public Enum SplitCollapsePanel
        None
        Panel1
        Panel2
    End Enum

    Public Class SplitContainerControl
        Inherits SplitContainer

        Private _position As Integer = -1

        Public Sub New()
            FixedPanel = FixedPanel.Panel1
        End Sub

        ''' <summary>True: the panels lie side by side; False: one above the other.</summary>
        Public Property Horizontal As Boolean
            Get
                Return Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
            End Set
        End Property

        ''' <summary>Size of Panel1; kept until the control is large enough to take it.</summary>
        Public Property SplitterPosition As Integer
            Get
                Return SplitterDistance
            End Get
            Set(value As Integer)
                _position = value
                ApplyPosition()
            End Set
        End Property

        ''' <summary>The panel that Collapsed hides.</summary>
        Public Property CollapsePanel As SplitCollapsePanel = SplitCollapsePanel.None

        Public Property Collapsed As Boolean
            Get
                Return (CollapsePanel = SplitCollapsePanel.Panel1 AndAlso Panel1Collapsed) OrElse
                       (CollapsePanel = SplitCollapsePanel.Panel2 AndAlso Panel2Collapsed)
            End Get
            Set(value As Boolean)
                If CollapsePanel = SplitCollapsePanel.Panel1 Then Panel1Collapsed = value
                If CollapsePanel = SplitCollapsePanel.Panel2 Then Panel2Collapsed = value
            End Set
        End Property

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            ApplyPosition()
        End Sub

        Private Sub ApplyPosition()
            Dim extent = If(Horizontal, Width, Height)
            If _position >= Panel1MinSize AndAlso _position <= extent - Panel2MinSize - SplitterWidth Then
                SplitterDistance = _position
                _position = -1
            End If
        End Sub
    End Class

End Namespace

' Stand-in for DevExpress DevExpress.Utils (no part of DevExpress): written from the calls of the Entries program.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace DevExpress.Utils
    Public Class ToolTipController
        Inherits Component
        Private ReadOnly mTip As New ToolTip
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub SetToolTip(c As Control, text As String)
            mTip.SetToolTip(c, text)
        End Sub
        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then mTip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils
    ' The designer's image blob: accepted (also when deserialized from a resource) and ignored.
    <Serializable>
    Public Class ImageCollectionStreamer
        Implements Runtime.Serialization.ISerializable
        Public Sub New()
        End Sub
        Protected Sub New(info As Runtime.Serialization.SerializationInfo, context As Runtime.Serialization.StreamingContext)
        End Sub
        Public Sub GetObjectData(info As Runtime.Serialization.SerializationInfo, context As Runtime.Serialization.StreamingContext) Implements Runtime.Serialization.ISerializable.GetObjectData
        End Sub
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property Images As New List(Of Image)
        Public Property ImageSize As Size = New Size(16, 16)
        ''' <summary>
        ''' Setting this leaves Images as it is, unlike DevExpress, which loads the designer's
        ''' images from the stream.
        ''' </summary>
        Public Property ImageStream As ImageCollectionStreamer
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A small window showing a caption while the program works.
    Public Class WaitDialogForm
        Inherits Form
        Private ReadOnly mLabel As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
        Public Sub New(caption As String)
            Me.New(caption, "Loading Data. Please Wait.")
        End Sub
        Public Sub New(caption As String, title As String)
            FormBorderStyle = FormBorderStyle.FixedToolWindow
            ControlBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen
            TopMost = True
            Size = New Size(300, 90)
            Text = title
            Controls.Add(mLabel)
            SetCaption(caption)
            Show()
            Refresh()
        End Sub
        Public Sub SetCaption(caption As String)
            mLabel.Text = caption
            If Visible Then mLabel.Refresh()
        End Sub
    End Class
End Namespace

' Stand-in for Adobe Reader's PDF viewer control (AxAcroPDFLib.AxAcroPDF), a renderer that
' can't be had here: it renders nothing and shows the path of the PDF it was given in src.
Namespace AxAcroPDFLib
    Public Class AxAcroPDF
        Inherits System.Windows.Forms.Label
        Implements System.ComponentModel.ISupportInitialize

        Private srcPath As String = ""

        Public Property src() As String
            Get
                Return srcPath
            End Get
            Set(ByVal value As String)
                srcPath = value
                Text = value
            End Set
        End Property

        Public Property OcxState() As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

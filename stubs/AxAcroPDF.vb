' Stand-in for the PDF reader's ActiveX control (AxAcroPDFLib.AxAcroPDF), which needs COM and a
' Windows PDF reader: a plain control that shows the name of the file it was given.
Namespace AxAcroPDFLib
    Public Class AxAcroPDF
        Inherits Label
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Property src As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

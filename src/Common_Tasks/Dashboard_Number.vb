Namespace Global.Common_Tasks.Controls

    ''' <summary>A dashboard tile that shows a number under its caption.</summary>
    Public Class Dashboard_Number
        Inherits Panel

        Protected lblCaption As New Label With {.Dock = DockStyle.Top, .Height = 40, .TextAlign = ContentAlignment.MiddleCenter}
        Protected lblNumber As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
                                               .Font = New Font("Microsoft Sans Serif", 24.0!, FontStyle.Bold)}
        ''' <summary>
        ''' Holds the value behind Number; lblNumber shows nothing until Number is first set, even
        ''' though this starts at 0.
        ''' </summary>
        Protected _Number As Integer

        Public Sub New()
            Size = New Size(170, 130)
            BackColor = Color.White
            ForeColor = Color.DimGray
            ' Docking is laid out from the last-added control to the first, so adding lblCaption
            ' last lets it take its 40-pixel strip at the top before lblNumber fills what remains;
            ' adding them the other way round would let the number fill the whole tile under the
            ' caption.
            Controls.Add(lblNumber)
            Controls.Add(lblCaption)
        End Sub

        Public Property Caption As String
            Get
                Return lblCaption.Text
            End Get
            Set(value As String)
                lblCaption.Text = value
            End Set
        End Property

        Public Property Number As Integer
            Get
                Return _Number
            End Get
            Set(value As Integer)
                ' Both the field and the label are updated here, so the shown text always matches
                ' Number once it has been set.
                _Number = value
                lblNumber.Text = value.ToString
            End Set
        End Property
    End Class

End Namespace

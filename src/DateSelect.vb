''' <summary>A date condition.</summary>
Public Class DateSelect
    Inherits SelectBase

    Private ReadOnly dtpS As New DateTimePicker With {.Format = DateTimePickerFormat.Short}

    Public Sub New()
        AddInput(dtpS)
    End Sub

    Public Property SDATE As Date
        Get
            ' The time part is cut to midnight, whatever time the picker holds.
            Return dtpS.Value.Date
        End Get
        Set(ByVal value As Date)
            dtpS.Value = value
        End Set
    End Property
End Class

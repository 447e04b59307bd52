''' <summary>A date range condition, SDATE to EDATE.</summary>
Public Class TermSelect
    Inherits SelectBase

    Private ReadOnly dtpS As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Dock = DockStyle.Left, .Width = 105}
    Private ReadOnly dtpE As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Dock = DockStyle.Left, .Width = 105}

    Public Sub New()
        Dim pnl As New Panel
        ' The end picker is added first because WinForms docks the last-added control first.
        ' Docked left, the row reads start, "~", end from left to right.
        pnl.Controls.Add(dtpE)
        pnl.Controls.Add(New Label With {.Text = "~", .Dock = DockStyle.Left, .Width = 14, .TextAlign = ContentAlignment.MiddleCenter})
        pnl.Controls.Add(dtpS)
        AddInput(pnl)
    End Sub

    Public Property SDATE As Date
        Get
            ' Both getters drop the time of day and return midnight of the chosen day, while the
            ' setters keep whatever time they are given.
            Return dtpS.Value.Date
        End Get
        Set(ByVal value As Date)
            dtpS.Value = value
        End Set
    End Property

    Public Property EDATE As Date
        Get
            Return dtpE.Value.Date
        End Get
        Set(ByVal value As Date)
            dtpE.Value = value
        End Set
    End Property
End Class

' Stand-in for the MSComCtl2 MonthView ActiveX control (AxMSComCtl2.AxMonthView) used by
' frmAsciiInput: a WinForms MonthCalendar with one selected day as its Value.

Namespace AxMSComCtl2

    Public Class AxMonthView
        Inherits System.Windows.Forms.MonthCalendar
        Implements System.ComponentModel.ISupportInitialize

        Public Sub New()
            MaxSelectionCount = 1
        End Sub

        ' The designer stores the ActiveX state here; the stand-in keeps no state in it.
        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ' The selected day.
        Public Property Value As Date
            Get
                Return SelectionStart.Date
            End Get
            Set(ByVal v As Date)
                SetDate(v)
            End Set
        End Property

        Public ReadOnly Property Year As Integer
            Get
                Return Value.Year
            End Get
        End Property

    End Class

End Namespace

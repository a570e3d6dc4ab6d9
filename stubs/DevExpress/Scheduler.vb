' Stands in for the DevExpress scheduler library (not served by any registry): the date navigator as a month calendar.
Namespace DevExpress.XtraScheduler
    ' A month calendar whose SelectionEnd is the day after the last selected day.
    Public Class DateNavigator
        Inherits MonthCalendar
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
            MaxSelectionCount = 366
        End Sub
        Public Property AllowAnimatedContentChange As Boolean
        Public Property CellPadding As Padding
        Public ReadOnly Property CalendarTimeProperties As New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
        Public Shadows Property FirstDayOfWeek As DayOfWeek
            Get
                Return CType((CInt(MyBase.FirstDayOfWeek) + 1) Mod 7, DayOfWeek)
            End Get
            Set(value As DayOfWeek)
                MyBase.FirstDayOfWeek = CType((CInt(value) + 6) Mod 7, Day)
            End Set
        End Property
        Public Shadows ReadOnly Property SelectionEnd As Date
            Get
                Return MyBase.SelectionEnd.Date.AddDays(1)
            End Get
        End Property
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

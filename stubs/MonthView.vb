' Stand-in for the MonthView ActiveX control of Microsoft Windows Common Controls-2 (MSCOMCT2.OCX), as wrapped
' by AxImp (AxMSComCtl2.AxMonthView) with its type library (MSComCtl2). ActiveX does not run on Mono (an AxHost
' throws when shown), so this is a plain Control holding a MonthCalendar. OcxState (the ActiveX's saved
' settings) is kept but not read.
Imports System.ComponentModel

Namespace MSComCtl2

    Public Enum MonthConstants
        mvwJanuary = 1
        mvwDecember = 12
    End Enum

End Namespace

Namespace AxMSComCtl2

    Public Class DMonthViewEvents_DateClickEvent
        Public DateClicked As Date

        Public Sub New(dateClicked As Date)
            Me.DateClicked = dateClicked
        End Sub
    End Class

    Public Class DMonthViewEvents_DateDblClickEvent
        Public DateDblClicked As Date

        Public Sub New(dateDblClicked As Date)
            Me.DateDblClicked = dateDblClicked
        End Sub
    End Class

    ''' <summary>Button and Shift use the VB6 values: button 1 left, 2 right, 4 middle; shift 1 Shift, 2 Ctrl, 4 Alt.</summary>
    Public Class DMonthViewEvents_MouseMoveEvent
        Public Button As Short
        Public Shift As Short
        Public X As Integer
        Public Y As Integer

        Public Sub New(button As Short, shift As Short, x As Integer, y As Integer)
            Me.Button = button
            Me.Shift = shift
            Me.X = x
            Me.Y = y
        End Sub
    End Class

    Public Delegate Sub DMonthViewEvents_DateClickEventHandler(sender As Object, e As DMonthViewEvents_DateClickEvent)
    Public Delegate Sub DMonthViewEvents_DateDblClickEventHandler(sender As Object, e As DMonthViewEvents_DateDblClickEvent)
    Public Delegate Sub DMonthViewEvents_MouseMoveEventHandler(sender As Object, e As DMonthViewEvents_MouseMoveEvent)

    ''' <summary>
    ''' A month calendar whose Value is the selected date. Year, Month and Day each replace that part of Value
    ''' (an impossible date throws). Clicking a date raises DateClick; a second click on the same date within
    ''' the double-click time raises DateDblClick.
    ''' </summary>
    Public Class AxMonthView
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly calendar As New MonthCalendar With {.Dock = DockStyle.Fill, .MaxSelectionCount = 366}
        Private lastClickDate As Date
        Private lastClickTicks As Integer

        Public Event DateClick As DMonthViewEvents_DateClickEventHandler
        Public Event DateDblClick As DMonthViewEvents_DateDblClickEventHandler
        Public Event MouseMoveEvent As DMonthViewEvents_MouseMoveEventHandler

        Public Sub New()
            ' Mono's MonthCalendar leaves out the day numbers at the usual 8.25 pt; they show at 8 pt.
            calendar.Font = New Font(calendar.Font.FontFamily, 8)
            Controls.Add(calendar)
            AddHandler calendar.MouseUp, AddressOf Calendar_MouseUp
            AddHandler calendar.MouseMove, AddressOf Calendar_MouseMove
        End Sub

        Public Property OcxState As AxHost.State

        ''' <summary>Shows as many months as fit the control's size (at most 12).</summary>
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            Dim one = calendar.SingleMonthSize
            Dim columns = Math.Max(1, Math.Min(12, Width \ one.Width))
            calendar.CalendarDimensions = New Size(columns, Math.Max(1, Math.Min(12 \ columns, Height \ one.Height)))
        End Sub

        Public Property Value As Date
            Get
                Return calendar.SelectionStart
            End Get
            Set(newValue As Date)
                calendar.SetDate(newValue.Date)
            End Set
        End Property

        Public Property Year As Integer
            Get
                Return Value.Year
            End Get
            Set(newYear As Integer)
                Value = New Date(newYear, Value.Month, Value.Day)
            End Set
        End Property

        Public Property Month As Integer
            Get
                Return Value.Month
            End Get
            Set(newMonth As Integer)
                Value = New Date(Value.Year, newMonth, Value.Day)
            End Set
        End Property

        Public Property Day As Integer
            Get
                Return Value.Day
            End Get
            Set(newDay As Integer)
                Value = New Date(Value.Year, Value.Month, newDay)
            End Set
        End Property

        Public Property SelStart As Date
            Get
                Return calendar.SelectionStart
            End Get
            Set(newStart As Date)
                calendar.SelectionStart = newStart.Date
            End Set
        End Property

        Public Property SelEnd As Date
            Get
                Return calendar.SelectionEnd
            End Get
            Set(newEnd As Date)
                calendar.SelectionEnd = newEnd.Date
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Sub Calendar_MouseUp(sender As Object, e As MouseEventArgs)
            If e.Button <> MouseButtons.Left Then Return
            Dim hit = calendar.HitTest(e.Location)
            If hit.HitArea <> MonthCalendar.HitArea.Date AndAlso hit.HitArea <> MonthCalendar.HitArea.PrevMonthDate AndAlso
               hit.HitArea <> MonthCalendar.HitArea.NextMonthDate Then Return
            Dim clicked = hit.Time.Date
            RaiseEvent DateClick(Me, New DMonthViewEvents_DateClickEvent(clicked))
            Dim ticks = Environment.TickCount
            If clicked = lastClickDate AndAlso ticks - lastClickTicks <= SystemInformation.DoubleClickTime Then
                lastClickDate = Date.MinValue
                RaiseEvent DateDblClick(Me, New DMonthViewEvents_DateDblClickEvent(clicked))
            Else
                lastClickDate = clicked
                lastClickTicks = ticks
            End If
        End Sub

        Private Sub Calendar_MouseMove(sender As Object, e As MouseEventArgs)
            Dim button As Short = If(e.Button.HasFlag(MouseButtons.Left), 1S, 0S) Or If(e.Button.HasFlag(MouseButtons.Right), 2S, 0S) Or
                                  If(e.Button.HasFlag(MouseButtons.Middle), 4S, 0S)
            Dim shift As Short = If((ModifierKeys And Keys.Shift) = Keys.Shift, 1S, 0S) Or If((ModifierKeys And Keys.Control) = Keys.Control, 2S, 0S) Or
                                 If((ModifierKeys And Keys.Alt) = Keys.Alt, 4S, 0S)
            RaiseEvent MouseMoveEvent(Me, New DMonthViewEvents_MouseMoveEvent(button, shift, e.X, e.Y))
        End Sub
    End Class

End Namespace

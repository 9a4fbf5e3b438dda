' Stand-in for DevComponents DotNetBar (not the real library): the appointment model and a day-view
' CalendarView painted on a scrolling Panel, with its DateNavigator.
Imports System.Collections.ObjectModel

Namespace Schedule.Model

    Public Class Appointment
        Public Shared CategoryDefault As String = "Default"
        Public Shared CategoryBlue As String = "Blue"
        Public Shared CategoryRed As String = "Red"
        Public Shared CategoryPurple As String = "Purple"

        Public Property StartTime As Date
        Public Property EndTime As Date
        Public Property Subject As String
        Public Property Description As String
        Public Property Tooltip As String
        Public Property Id As String
        Public Property Locked As Boolean
        Public Property CategoryColor As String = CategoryDefault
    End Class

    ''' <summary>Appointment list that tells the view when it changes.</summary>
    Public Class AppointmentCollection
        Inherits Collection(Of Appointment)

        Friend Event Cambio As EventHandler

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Appointment)
            MyBase.InsertItem(index, item)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Appointment)
            MyBase.SetItem(index, item)
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Cambio(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class CalendarModel
        Public ReadOnly Property Appointments As New AppointmentCollection
    End Class

End Namespace

Namespace DotNetBar.Schedule

    ''' <summary>
    ''' Day is the only view in this stub, and the CalendarView always draws a single day whatever
    ''' SelectedView holds, unlike DotNetBar, whose eCalendarView also offers week, month and
    ''' timeline views.
    ''' </summary>
    Public Enum eCalendarView
        Day
    End Enum

    ''' <summary>The view of one appointment; sender of the CalendarView events when one is hit.</summary>
    Public Class AppointmentView
        Public Property Appointment As Global.DevComponents.Schedule.Model.Appointment
    End Class

    Public Class TimeIndicator
        Public Property BorderColor As Color
        Public Property Tag As Object
    End Class

    ''' <summary>
    ''' Day view: one row per TimeSlotDuration, the appointments of the shown day (the day of
    ''' DateSelectionStart, or today) as boxes. MouseDown and ItemDoubleClick have an AppointmentView
    ''' as sender when an appointment is hit, else the CalendarView; a click on a free slot selects it.
    ''' </summary>
    Public Class CalendarView
        Inherits Panel

        Private Const cAltoFila As Integer = 20
        Private Const cAnchoHoras As Integer = 50
        Private Shared oAyuda As New ToolTip
        Private oModel As Global.DevComponents.Schedule.Model.CalendarModel
        Private oDia As Date = Date.Today
        Private oSlot As Integer = 30
        Private oInicio As Date?
        Private oFin As Date?
        Private oTipActual As Object

        Public Shadows Event MouseDown As MouseEventHandler
        Public Event ItemDoubleClick As MouseEventHandler

        Public Sub New()
            MyBase.New()
            DoubleBuffered = True
            ResizeRedraw = True
            AutoScroll = True
            BackColor = SystemColors.Window
            CalendarModel = New Global.DevComponents.Schedule.Model.CalendarModel
            pdmMedidas()
        End Sub

        ''' <summary>Opens scrolled to 08:00.</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            AutoScrollPosition = New Point(0, 8 * 60 \ oSlot * cAltoFila)
        End Sub

        ''' <summary>
        ''' BackgroundStyle is only stored in this stub and is not read when the view paints, so
        ''' setting it does not change the view's background as it does in DotNetBar.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property TimeIndicator As New TimeIndicator
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property Is24HourFormat As Boolean
        Public Property SelectedView As eCalendarView

        Public Property CalendarModel As Global.DevComponents.Schedule.Model.CalendarModel
            Get
                Return oModel
            End Get
            Set(ByVal value As Global.DevComponents.Schedule.Model.CalendarModel)
                If oModel IsNot Nothing Then RemoveHandler oModel.Appointments.Cambio, AddressOf pdmCambio
                oModel = value
                If oModel IsNot Nothing Then AddHandler oModel.Appointments.Cambio, AddressOf pdmCambio
                Invalidate()
            End Set
        End Property

        Public Property TimeSlotDuration As Integer
            Get
                Return oSlot
            End Get
            Set(ByVal value As Integer)
                If value > 0 Then oSlot = value
                pdmMedidas()
            End Set
        End Property

        Public Property DateSelectionStart As Date?
            Get
                Return oInicio
            End Get
            Set(ByVal value As Date?)
                oInicio = value
                If value.HasValue Then oDia = value.Value.Date
                Invalidate()
            End Set
        End Property

        Public Property DateSelectionEnd As Date?
            Get
                Return oFin
            End Get
            Set(ByVal value As Date?)
                oFin = value
                Invalidate()
            End Set
        End Property

        ''' <summary>The shown day; the DateNavigator moves it.</summary>
        Friend Property DiaVisible As Date
            Get
                Return oDia
            End Get
            Set(ByVal value As Date)
                oDia = value.Date
                Invalidate()
            End Set
        End Property

        Private Sub pdmCambio(ByVal sender As Object, ByVal e As EventArgs)
            Invalidate()
        End Sub

        Private Sub pdmMedidas()
            AutoScrollMinSize = New Size(0, (24 * 60 \ oSlot) * cAltoFila)
            Invalidate()
        End Sub

        Private Function fcnY(ByVal d As Date) As Integer
            Return CInt((d - oDia).TotalMinutes / oSlot * cAltoFila)
        End Function

        ''' <summary>The boxes of the shown day's appointments; overlapping ones share the width in columns.</summary>
        Private Function fcnCajas() As List(Of KeyValuePair(Of Global.DevComponents.Schedule.Model.Appointment, Rectangle))
            Dim oCajas As New List(Of KeyValuePair(Of Global.DevComponents.Schedule.Model.Appointment, Rectangle))
            If oModel Is Nothing Then Return oCajas
            Dim oDelDia As New List(Of Global.DevComponents.Schedule.Model.Appointment)
            For Each a In oModel.Appointments
                If a.StartTime < oDia.AddDays(1) AndAlso a.EndTime >= oDia Then oDelDia.Add(a)
            Next
            oDelDia.Sort(Function(x, y) x.StartTime.CompareTo(y.StartTime))
            Dim oFinColumna As New List(Of Date)
            Dim oColumna As New List(Of Integer)
            For Each a In oDelDia
                Dim c As Integer = oFinColumna.FindIndex(Function(f) f <= a.StartTime)
                If c < 0 Then
                    oFinColumna.Add(a.EndTime)
                    c = oFinColumna.Count - 1
                Else
                    oFinColumna(c) = a.EndTime
                End If
                oColumna.Add(c)
            Next
            Dim iColumnas As Integer = Math.Max(1, oFinColumna.Count)
            Dim iAncho As Integer = Math.Max(10, (ClientSize.Width - cAnchoHoras - 4) \ iColumnas)
            For i As Integer = 0 To oDelDia.Count - 1
                Dim a = oDelDia(i)
                Dim y1 As Integer = Math.Max(0, fcnY(a.StartTime))
                Dim y2 As Integer = Math.Max(y1 + cAltoFila, Math.Min(fcnY(a.EndTime), AutoScrollMinSize.Height))
                Dim r As New Rectangle(cAnchoHoras + 2 + oColumna(i) * iAncho, y1 + AutoScrollPosition.Y, iAncho - 2, y2 - y1 - 1)
                oCajas.Add(New KeyValuePair(Of Global.DevComponents.Schedule.Model.Appointment, Rectangle)(a, r))
            Next
            Return oCajas
        End Function

        Private Function fcnAppointmentEn(ByVal p As Point) As Global.DevComponents.Schedule.Model.Appointment
            For Each k In fcnCajas()
                If k.Value.Contains(p) Then Return k.Key
            Next
            Return Nothing
        End Function

        Private Shared Function fcnColor(ByVal sCategoria As String) As Color
            Select Case sCategoria
                Case "Blue" : Return Color.LightSkyBlue
                Case "Red" : Return Color.LightCoral
                Case "Purple" : Return Color.Plum
                Case Else : Return Color.FromArgb(220, 232, 250)
            End Select
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim iFilas As Integer = 24 * 60 \ oSlot
            Dim oy As Integer = AutoScrollPosition.Y
            For i As Integer = 0 To iFilas - 1
                Dim dFila As Date = oDia.AddMinutes(i * oSlot)
                Dim y As Integer = i * cAltoFila + oy
                If y + cAltoFila < 0 OrElse y > ClientSize.Height Then Continue For
                Dim bSel As Boolean = oInicio.HasValue AndAlso oFin.HasValue AndAlso dFila >= oInicio.Value AndAlso dFila < oFin.Value
                If bSel Then g.FillRectangle(SystemBrushes.Highlight, cAnchoHoras, y, ClientSize.Width - cAnchoHoras, cAltoFila)
                g.DrawLine(SystemPens.ControlLight, cAnchoHoras, y, ClientSize.Width, y)
                If dFila.Minute = 0 Then
                    g.DrawString(dFila.ToString(If(Is24HourFormat, "HH:mm", "h:mm tt")), Font, SystemBrushes.ControlText, 2, y + 2)
                End If
            Next
            g.DrawLine(SystemPens.ControlDark, cAnchoHoras, 0, cAnchoHoras, ClientSize.Height)
            If oDia = Date.Today Then
                Dim yAhora As Integer = fcnY(Date.Now) + oy
                Using p As New Pen(If(TimeIndicator.BorderColor.IsEmpty, Color.Orange, TimeIndicator.BorderColor), 2)
                    g.DrawLine(p, cAnchoHoras, yAhora, ClientSize.Width, yAhora)
                End Using
            End If
            Using f As New StringFormat With {.Trimming = StringTrimming.EllipsisCharacter}
                For Each k In fcnCajas()
                    Using b As New SolidBrush(fcnColor(k.Key.CategoryColor))
                        g.FillRectangle(b, k.Value)
                    End Using
                    g.DrawRectangle(SystemPens.ControlDarkDark, k.Value)
                    g.DrawString(k.Key.Subject, Font, Brushes.Black, New RectangleF(k.Value.X + 2, k.Value.Y + 2, k.Value.Width - 4, k.Value.Height - 4), f)
                Next
            End Using
        End Sub

        ''' <summary>Hits an appointment, or selects the time slot under the mouse; then raises MouseDown.</summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            Focus()
            MyBase.OnMouseDown(e)
            Dim a = fcnAppointmentEn(e.Location)
            If a IsNot Nothing Then
                RaiseEvent MouseDown(New AppointmentView With {.Appointment = a}, e)
                Return
            End If
            If e.X > cAnchoHoras Then
                Dim iFila As Integer = (e.Y - AutoScrollPosition.Y) \ cAltoFila
                Dim dFila As Date = oDia.AddMinutes(iFila * oSlot)
                If (ModifierKeys And Keys.Shift) = Keys.Shift AndAlso oInicio.HasValue Then
                    If dFila < oInicio.Value Then oInicio = dFila Else oFin = dFila.AddMinutes(oSlot)
                ElseIf Not (e.Button = MouseButtons.Right AndAlso oInicio.HasValue AndAlso oFin.HasValue AndAlso dFila >= oInicio.Value AndAlso dFila < oFin.Value) Then
                    oInicio = dFila
                    oFin = dFila.AddMinutes(oSlot)
                End If
                Invalidate()
            End If
            RaiseEvent MouseDown(Me, e)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim a = fcnAppointmentEn(e.Location)
            If a IsNot Nothing Then
                RaiseEvent ItemDoubleClick(New AppointmentView With {.Appointment = a}, e)
            Else
                RaiseEvent ItemDoubleClick(Me, e)
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim a = fcnAppointmentEn(e.Location)
            If a IsNot oTipActual Then
                oTipActual = a
                oAyuda.SetToolTip(Me, If(a Is Nothing, Nothing, If(String.IsNullOrEmpty(a.Tooltip), a.Subject, a.Tooltip)))
            End If
        End Sub
    End Class

    ''' <summary>A bar showing the CalendarView's day, with buttons to move it a day back or on.</summary>
    Public Class DateNavigator
        Inherits Panel

        Private ReadOnly oStyle As New ItemStyle
        Private oCalendarView As CalendarView

        Public Sub New()
            MyBase.New()
            DoubleBuffered = True
            ResizeRedraw = True
            Dim oAtras As New Button With {.Text = "<", .Dock = DockStyle.Left, .Width = 30, .FlatStyle = FlatStyle.Flat, .TabStop = False}
            Dim oAdelante As New Button With {.Text = ">", .Dock = DockStyle.Right, .Width = 30, .FlatStyle = FlatStyle.Flat, .TabStop = False}
            AddHandler oAtras.Click, Sub(s, e) pdmMover(-1)
            AddHandler oAdelante.Click, Sub(s, e) pdmMover(1)
            Controls.Add(oAtras)
            Controls.Add(oAdelante)
            AddHandler oStyle.Cambio, Sub(s, e) oStyle.pdmAplicar(Me)
        End Sub

        Public Property CanvasColor As Color

        Public ReadOnly Property Style As ItemStyle
            Get
                Return oStyle
            End Get
        End Property

        Public Property CalendarView As CalendarView
            Get
                Return oCalendarView
            End Get
            Set(ByVal value As CalendarView)
                oCalendarView = value
                Invalidate()
            End Set
        End Property

        Private Sub pdmMover(ByVal iDias As Integer)
            If oCalendarView Is Nothing Then Return
            oCalendarView.DiaVisible = oCalendarView.DiaVisible.AddDays(iDias)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If oCalendarView Is Nothing Then Return
            Using f As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center}
                Using oFuente As New Font(Font.FontFamily, Math.Max(Font.Size, 9.0F), FontStyle.Bold)
                    e.Graphics.DrawString(oCalendarView.DiaVisible.ToLongDateString(), oFuente, SystemBrushes.ControlText, ClientRectangle, f)
                End Using
            End Using
        End Sub
    End Class

End Namespace

' Stand-in for DevComponents DotNetBar (not the real library): DateTimeInput, a control holding a
' DateTimePicker whose value can be empty, and its MonthCalendarItem settings.
Imports System.ComponentModel

Namespace Editors.DateTimeAdv

    ''' <summary>
    ''' A date box whose value may be empty (Text = Nothing or Value = Date.MinValue clears it; Value
    ''' then reads Date.MinValue). Custom buttons show at its right and raise ButtonCustomClick and
    ''' ButtonCustom2Click.
    ''' </summary>
    Public Class DateTimeInput
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly oPicker As New DateTimePicker With {.Dock = DockStyle.Fill, .Format = DateTimePickerFormat.Short}
        Private ReadOnly oBotones As cseBotonesEntrada
        Private oValor As Date?
        Private oSincronizando As Boolean
        Private oIniciando As Boolean

        Public Event ValueChanged As EventHandler
        Public Event ButtonCustomClick As EventHandler
        Public Event ButtonCustom2Click As EventHandler

        Public Sub New()
            MyBase.New()
            Controls.Add(oPicker)
            oBotones = New cseBotonesEntrada(Me)
            oBotones.pdmAgregar(ButtonCustom, "...", Sub() RaiseEvent ButtonCustomClick(Me, EventArgs.Empty))
            oBotones.pdmAgregar(ButtonCustom2, "...", Sub() RaiseEvent ButtonCustom2Click(Me, EventArgs.Empty))
            AddHandler oPicker.ValueChanged, AddressOf oPicker_ValueChanged
            AddHandler oPicker.MouseDown, Sub(s, e) OnMouseDown(e)
            AddHandler oPicker.KeyPress, Sub(s, e) OnKeyPress(e)
            pdmMostrar()
        End Sub

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property ButtonCustom As New InputButtonSettings
        Public ReadOnly Property ButtonCustom2 As New InputButtonSettings
        ''' <summary>
        ''' ButtonDropDown is only stored in this stub, and the picker here always shows its own
        ''' drop-down arrow, whereas in DotNetBar this setting decides whether the drop-down button
        ''' appears.
        ''' </summary>
        Public ReadOnly Property ButtonDropDown As New InputButtonSettings
        Public ReadOnly Property MonthCalendar As New MonthCalendarItem
        Public Property Style As DotNetBar.eDotNetBarStyle

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(145, 20)
            End Get
        End Property

        Public Property Value As Date
            Get
                Return If(oValor.HasValue, oValor.Value, Date.MinValue)
            End Get
            Set(ByVal value As Date)
                pdmAsignar(If(value = Date.MinValue, CType(Nothing, Date?), value))
            End Set
        End Property

        ''' <summary>The formatted date, or "" when empty. Nothing, "" or an unreadable text clears the value.</summary>
        Public Overrides Property Text As String
            Get
                Return If(oValor.HasValue, oPicker.Text, "")
            End Get
            Set(ByVal value As String)
                Dim d As Date
                If Not String.IsNullOrEmpty(value) AndAlso Date.TryParse(value, d) Then
                    pdmAsignar(d)
                Else
                    pdmAsignar(Nothing)
                End If
            End Set
        End Property

        Private Sub pdmAsignar(ByVal oNuevo As Date?)
            If Nullable.Equals(oNuevo, oValor) Then Return
            oValor = oNuevo
            pdmMostrar()
            OnTextChanged(EventArgs.Empty)
            If Not oIniciando Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Puts the value in the picker; an empty value shows a blank custom format.</summary>
        Private Sub pdmMostrar()
            oSincronizando = True
            If oValor.HasValue Then
                Dim d As Date = oValor.Value
                If d < DateTimePicker.MinimumDateTime Then d = DateTimePicker.MinimumDateTime
                If d > DateTimePicker.MaximumDateTime Then d = DateTimePicker.MaximumDateTime
                oPicker.Value = d
                oPicker.Format = DateTimePickerFormat.Short
            Else
                oPicker.Format = DateTimePickerFormat.Custom
                oPicker.CustomFormat = " "
            End If
            oSincronizando = False
        End Sub

        Private Sub oPicker_ValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            If oSincronizando Then Return
            oPicker.Format = DateTimePickerFormat.Short
            pdmAsignar(oPicker.Value)
        End Sub

        Protected Overrides Sub OnBackColorChanged(ByVal e As EventArgs)
            MyBase.OnBackColorChanged(e)
            oPicker.BackColor = BackColor
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            oIniciando = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            oIniciando = False
        End Sub
    End Class

    ''' <summary>The calendar settings of a DateTimeInput; it keeps the marked dates.</summary>
    Public Class MonthCalendarItem
        Inherits DotNetBar.BaseItem

        ''' <summary>
        ''' The marked-date lists are only kept in this stub and the picker's calendar never shows
        ''' them, unlike DotNetBar, whose drop-down calendar marks these dates.
        ''' </summary>
        Public Property AnnuallyMarkedDates As Date() = New Date() {}
        Public Property MarkedDates As Date() = New Date() {}
        Public Property MonthlyMarkedDates As Date() = New Date() {}
        Public Property WeeklyMarkedDays As DayOfWeek() = New DayOfWeek() {}
        Public Property DisplayMonth As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property CommandsBackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property NavigationBackgroundStyle As New DotNetBar.ElementStyle
    End Class

End Namespace

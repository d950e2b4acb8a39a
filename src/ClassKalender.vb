' Builds and draws a calendar made of many sub-frames that live in the shared rahmen, formen and
' schrift collections, and keeps the instances in the kalender array. The usual order is neu, then
' addRahmen on the new entry; delete removes an entry and shifts later ones down, and save and
' load move every setting through file number 1 in one fixed order. berechne fills shared tables
' of weekday names and holiday names for the shared year, and paint reads them together with the
' shared appointment texts and colours. paint renders into a cached bitmap and copies it onto the
' target Graphics, rotated by winkel, or draws straight onto the printer Graphics when printing.
' Layout setters set neuaufbau on their own instance; the shared title, holiday and appointment
' setters mark every entry for a rebuild through kalender(0).imageNeuzeichnen.
Imports System.Drawing
Imports System.IO

Imports CALVILIN.ModInit

''' <summary>
''' One calendar element. Its layout values are instance fields, while the year, the day tables, the
''' appointments and the holiday switches are Shared, so all calendars show the same year and the
''' same holidays.
''' </summary>
Public Class ClassKalender
	''' <summary>
	''' Chooses how paint walks the days. paint sets a day count only for Monat (31, or 37 with
	''' montagStart) and Woche (7); for Tag, Halbjahr and Jahr the count stays 0.
	''' </summary>
	Public Enum MyKalendertyp
		Tag
		Woche
		Monat
		Halbjahr
		Jahr
	End Enum
	''' <summary>
	''' Id of the calendar's own frame in rahmen. paint reads that frame's rect as the area to fill,
	''' and the sub-frames created by addRahmen get this id as their idGruppenRahmen.
	''' </summary>
	Protected m_id As Integer
	''' <summary>
	''' Rotation in degrees. paint rotates only when the value is greater than 0, so 0 and negative
	''' values both draw unrotated.
	''' </summary>
	Protected m_winkel As Integer
	''' <summary>
	''' Each Id field holds the id of one sub-frame created by addRahmen. paint finds a frame
	''' through getIndex on every use and never caches the index, so the ids must stay valid in
	''' rahmen, formen and schrift for as long as the calendar is drawn.
	''' </summary>
	Protected m_IdRahmenHintergrund As Integer
	Protected m_IdRahmenTitel As Integer
	Protected m_IDRahmenMonat As Integer
	Protected m_IdSchriftMonat As Integer
	Protected m_IdRahmenKalender As Integer
	Protected m_IdRahmenTerminMontag As Integer
	Protected m_IdRahmenDatumMontag As Integer
	Protected m_IdSchriftDatumMontag As Integer
	Protected m_IdSchriftTitel As Integer
	''' <summary>
	''' The prozent fields are percentages of a frame's size that paint divides by 100. The
	''' Ausgleich fields move a text down by that percentage of its own height, so negative values
	''' move it up.
	''' </summary>
	Protected m_prozentSchriftWoche As Integer
	Protected m_prozentSchriftAusgleichWoche As Integer
	Protected i14 As Integer
	Protected m_IdSchriftWochentagMontag As Integer
	Protected m_prozentSchriftMonat As Integer
	Protected m_prozentSchriftDatum As Integer
	Protected m_prozentSchriftWochentag As Integer
	Protected m_ProzentSchriftAusgleichMonat As Integer
	Protected m_IdRahmenBild As Integer
	Protected m_IdRahmenTermin As Integer
	Protected m_IdSchriftTermin As Integer
	''' <summary>
	''' Height of the day number, as a percentage of the height it gets. In the default layout the
	''' number is aligned to the bottom of the cell.
	''' </summary>
	Protected m_ProzentRahmenHöheZahl As Integer
	Protected m_ProzentRahmenHöheWochentag As Integer
	Protected m_ProzentSchriftTermin As Integer
	Protected m_ProzentSchriftAusgleichZahl As Integer
	Protected i27 As Integer
	Protected m_IdSchriftWoche As Integer
	Protected m_ProzentSchriftAusgleichWochentag As Integer
	Protected m_ProzentSchriftAusgleichTermin As Integer
	Protected m_ProzentSchriftAusgleichFeiertag As Integer
	Protected m_monat As Integer
	Protected m_prozentSchriftFeiertag As Integer
	Protected m_tag As Integer
	Protected m_prozentRahmenMonat As Integer
	Protected m_prozentRahmenDatum As Integer
	Protected m_prozentRahmenWochentag As Integer
	Protected m_spalten As Integer
	Protected m_prozentRandKalender As Integer
	Protected m_wochentagTextlänge As Integer
	Protected m_AnzahlMonatX As Integer
	Protected m_AnzahlMonatY As Integer
	''' <summary>
	''' Inset applied on the left and the right of every text frame. Each text loses twice this
	''' value in width. On the cached bitmap the page unit is millimetres, so the default of 0.5
	''' means half a millimetre.
	''' </summary>
	Protected m_Textabstand As Single
	''' <summary>
	''' More than 1 switches the week-number and appointment texts from stretched text to a fixed
	''' line height of the text height divided by this value.
	''' </summary>
	Protected m_terminZeilen As Integer
	Protected m_IdRahmenTerminSamstag As Integer
	Protected m_IdRahmenTerminSonntag As Integer
	Protected m_IdRahmenDatumSamstag As Integer
	Protected m_IdRahmenDatumSonntag As Integer
	Protected m_IdSchriftDatumSamstag As Integer
	Protected m_IdSchriftDatumSonntag As Integer
	Protected m_IdSchriftWochentagSamstag As Integer
	Protected m_IdSchriftWochentagSonntag As Integer
	Protected m_IdRahmenTagMontag As Integer
	Protected m_IdRahmenTagSamstag As Integer
	Protected m_IdRahmenTagSonntag As Integer
	Protected m_IdSchriftFeiertag As Integer
	Protected m_prozentRahmenTitel As Integer
	Protected m_prozentRahmenBild As Integer
	Protected m_prozentSchriftTitel As Integer
	Protected m_prozentRandBild As Integer
	Protected m_drehung90 As Integer
	Private s1, s2, s3 As String
	Private m_obenNachUnten, m_montagStart, m_wochentageEinmalig, m_monatTextMitJahr, m_alleKalenderRahmen, m_ausgleichRahmen, m_punktNachZahl, m_wochentagUnterZahl, m_terminUnterWochentag, m_monatNachDatum, m_jahrNachMonat, m_terminOderFeiertag, m_neuaufbau, bool14, bool15 As Boolean

	Private col1, col2, col3, col4, col5, col6, col7, col8, col9 As Color

	''' <summary>
	''' Only the id needs to stay unique among the calendars, because getIndex returns the first
	''' entry whose id matches.
	''' </summary>
	Public Property id() As Integer
		Get
			Return m_id
		End Get
		Set(ByVal Value As Integer)
			m_id = Value
		End Set
	End Property

#Region "Rahmen"
	''' <summary>
	''' Changing the angle does not set neuaufbau. On screen the rotation is applied when the cached
	''' bitmap is copied onto the target, so the bitmap does not need to be rebuilt.
	''' </summary>
	Public Property winkel() As Integer
		Get
			Return m_winkel
		End Get
		Set(ByVal Value As Integer)
			m_winkel = Value
		End Set
	End Property
	''' <summary>
	''' Setting a frame id only stores the number and does not set neuaufbau. The frame it names
	''' must already exist in rahmen and in formen or schrift before the next paint.
	''' </summary>
	Public Property IdRahmenHintergrund() As Integer
		Get
			Return m_IdRahmenHintergrund
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenHintergrund = Value
		End Set
	End Property
	Public Property IdRahmenTitel() As Integer
		Get
			Return m_IdRahmenTitel
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenTitel = Value
		End Set
	End Property
	Public Property IDRahmenMonat() As Integer
		Get
			Return m_IDRahmenMonat
		End Get
		Set(ByVal Value As Integer)
			m_IDRahmenMonat = Value
		End Set
	End Property
	Public Property IdSchriftMonat() As Integer
		Get
			Return m_IdSchriftMonat
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftMonat = Value
		End Set
	End Property
	Public Property IdRahmenKalender() As Integer
		Get
			Return m_IdRahmenKalender
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenKalender = Value
		End Set
	End Property
	Public Property IdRahmenTerminMontag() As Integer
		Get
			Return m_IdRahmenTerminMontag
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenTerminMontag = Value
		End Set
	End Property
	Public Property IdRahmenDatumMontag() As Integer
		Get
			Return m_IdRahmenDatumMontag
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenDatumMontag = Value
		End Set
	End Property
	Public Property IdSchriftDatumMontag() As Integer
		Get
			Return m_IdSchriftDatumMontag
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftDatumMontag = Value
		End Set
	End Property
	Public Property IdSchriftTitel() As Integer
		Get
			Return m_IdSchriftTitel
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftTitel = Value
		End Set
	End Property
	''' <summary>
	''' From here on, setters of values that change the layout set neuaufbau, so the next paint
	''' throws away the cached bitmap and draws it again.
	''' </summary>
	Public Property prozentSchriftWoche() As Integer
		Get
			Return m_prozentSchriftWoche
		End Get
		Set(ByVal Value As Integer)
			m_prozentSchriftWoche = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property prozentSchriftAusgleichWoche() As Integer
		Get
			Return m_prozentSchriftAusgleichWoche
		End Get
		Set(ByVal Value As Integer)
			m_prozentSchriftAusgleichWoche = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property IdSchriftWochentagMontag() As Integer
		Get
			Return m_IdSchriftWochentagMontag
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftWochentagMontag = Value
		End Set
	End Property
	Public Property prozentSchriftMonat() As Integer
		Get
			Return m_prozentSchriftMonat
		End Get
		Set(ByVal Value As Integer)
			m_prozentSchriftMonat = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property prozentSchriftDatum() As Integer
		Get
			Return m_prozentSchriftDatum
		End Get
		Set(ByVal Value As Integer)
			m_prozentSchriftDatum = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property prozentSchriftWochentag() As Integer
		Get
			Return m_prozentSchriftWochentag
		End Get
		Set(ByVal Value As Integer)
			m_prozentSchriftWochentag = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property ProzentSchriftAusgleichMonat() As Integer
		Get
			Return m_ProzentSchriftAusgleichMonat
		End Get
		Set(ByVal Value As Integer)
			m_ProzentSchriftAusgleichMonat = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property IdRahmenBild() As Integer
		Get
			Return m_IdRahmenBild
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenBild = Value
		End Set
	End Property
	Public Property IdRahmenTermin() As Integer
		Get
			Return m_IdRahmenTermin
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenTermin = Value
		End Set
	End Property
	Public Property IdSchriftTermin() As Integer
		Get
			Return m_IdSchriftTermin
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftTermin = Value
		End Set
	End Property
	Public Property ProzentRahmenHöheZahl() As Integer
		Get
			Return m_ProzentRahmenHöheZahl
		End Get
		Set(ByVal Value As Integer)
			m_ProzentRahmenHöheZahl = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property ProzentRahmenHöheWochentag() As Integer
		Get
			Return m_ProzentRahmenHöheWochentag
		End Get
		Set(ByVal Value As Integer)
			m_ProzentRahmenHöheWochentag = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property ProzentSchriftTermin() As Integer
		Get
			Return m_ProzentSchriftTermin
		End Get
		Set(ByVal Value As Integer)
			m_ProzentSchriftTermin = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property ProzentSchriftAusgleichZahl() As Integer
		Get
			Return m_ProzentSchriftAusgleichZahl
		End Get
		Set(ByVal Value As Integer)
			m_ProzentSchriftAusgleichZahl = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property IdSchriftWoche() As Integer
		Get
			Return m_IdSchriftWoche
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftWoche = Value
		End Set
	End Property
	Public Property ProzentSchriftAusgleichWochentag() As Integer
		Get
			Return m_ProzentSchriftAusgleichWochentag
		End Get
		Set(ByVal Value As Integer)
			m_ProzentSchriftAusgleichWochentag = Value
			Me.neuaufbau = True
		End Set
	End Property

	Public Property ProzentSchriftAusgleichTermin() As Integer
		Get
			Return m_ProzentSchriftAusgleichTermin
		End Get
		Set(ByVal Value As Integer)
			m_ProzentSchriftAusgleichTermin = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property ProzentSchriftAusgleichFeiertag() As Integer
		Get
			Return m_ProzentSchriftAusgleichFeiertag
		End Get
		Set(ByVal Value As Integer)
			m_ProzentSchriftAusgleichFeiertag = Value
			Me.neuaufbau = True
		End Set
	End Property

#End Region

#Region "Kalendertyp"
	''' <summary>
	''' In Monat mode this is the first month shown, from 1 to 12. In Woche mode paint reads it as a
	''' week index, looks up the Monday of that week and starts the days there.
	''' </summary>
	Public Property monat() As Integer
		Get
			Return m_monat
		End Get
		Set(ByVal Value As Integer)
			m_monat = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property prozentSchriftFeiertag() As Integer
		Get
			Return m_prozentSchriftFeiertag
		End Get
		Set(ByVal Value As Integer)
			m_prozentSchriftFeiertag = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' paint declares a local variable named tag that hides this property, so the day counter
	''' inside paint never changes this field.
	''' </summary>
	Public Property tag() As Integer
		Get
			Return m_tag
		End Get
		Set(ByVal Value As Integer)
			m_tag = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' Height of the month header, as a percentage of one month block's height. With 0 the header
	''' frames keep their old height and the day grid is not moved below them.
	''' </summary>
	Public Property prozentRahmenMonat() As Integer
		Get
			Return m_prozentRahmenMonat
		End Get
		Set(ByVal Value As Integer)
			m_prozentRahmenMonat = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property prozentRahmenDatum() As Integer
		Get
			Return m_prozentRahmenDatum
		End Get
		Set(ByVal Value As Integer)
			m_prozentRahmenDatum = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property prozentRahmenWochentag() As Integer
		Get
			Return m_prozentRahmenWochentag
		End Get
		Set(ByVal Value As Integer)
			m_prozentRahmenWochentag = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' Number of cell columns in the day grid. The row count is sf.rundeAuf of the day count
	''' divided by this value, and each cell is the grid width divided by spalten wide.
	''' </summary>
	Public Property spalten() As Integer
		Get
			Return m_spalten
		End Get
		Set(ByVal Value As Integer)
			m_spalten = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' Margin around the day grid, as a percentage of the block's width. paint halves it per side
	''' and uses the width for both axes: with a width of 100 and a value of 10, every side moves in
	''' by 5.
	''' </summary>
	Public Property prozentRandKalender() As Integer
		Get
			Return m_prozentRandKalender
		End Get
		Set(ByVal Value As Integer)
			m_prozentRandKalender = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' With 0 berechne keeps the full weekday name from the resource. A value n greater than 0
	''' keeps only the first n characters through Left, so 2 keeps two characters.
	''' </summary>
	Public Property wochentagTextlänge() As Integer
		Get
			Return m_wochentagTextlänge
		End Get
		Set(ByVal Value As Integer)
			m_wochentagTextlänge = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' The month blocks form a grid of AnzahlMonatX columns and AnzahlMonatY rows of equal size. In
	''' Monat mode each block shows the next month, and after December it goes on with January of
	''' the next year, so 3 by 4 starting in January fills one whole year.
	''' </summary>
	Public Property AnzahlMonatX() As Integer
		Get
			Return m_AnzahlMonatX
		End Get
		Set(ByVal Value As Integer)
			m_AnzahlMonatX = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property AnzahlMonatY() As Integer
		Get
			Return m_AnzahlMonatY
		End Get
		Set(ByVal Value As Integer)
			m_AnzahlMonatY = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property Textabstand() As Single
		Get
			Return m_Textabstand
		End Get
		Set(ByVal Value As Single)
			m_Textabstand = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' Any value up to 1 keeps the stretched single-line text.
	''' </summary>
	Public Property terminZeilen() As Integer
		Get
			Return m_terminZeilen
		End Get
		Set(ByVal Value As Integer)
			m_terminZeilen = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property IdRahmenTerminSamstag() As Integer
		Get
			Return m_IdRahmenTerminSamstag
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenTerminSamstag = Value
		End Set
	End Property
	Public Property IdRahmenTerminSonntag() As Integer
		Get
			Return m_IdRahmenTerminSonntag
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenTerminSonntag = Value
		End Set
	End Property
	Public Property IdRahmenDatumSamstag() As Integer
		Get
			Return m_IdRahmenDatumSamstag
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenDatumSamstag = Value
		End Set
	End Property
	Public Property IdRahmenDatumSonntag() As Integer
		Get
			Return m_IdRahmenDatumSonntag
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenDatumSonntag = Value
		End Set
	End Property
	Public Property IdSchriftDatumSamstag() As Integer
		Get
			Return m_IdSchriftDatumSamstag
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftDatumSamstag = Value
		End Set
	End Property
	Public Property IdSchriftDatumSonntag() As Integer
		Get
			Return m_IdSchriftDatumSonntag
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftDatumSonntag = Value
		End Set
	End Property
	Public Property IdSchriftWochentagSamstag() As Integer
		Get
			Return m_IdSchriftWochentagSamstag
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftWochentagSamstag = Value
		End Set
	End Property
	Public Property IdSchriftWochentagSonntag() As Integer
		Get
			Return m_IdSchriftWochentagSonntag
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftWochentagSonntag = Value
		End Set
	End Property
	Public Property IdRahmenTagMontag() As Integer
		Get
			Return m_IdRahmenTagMontag
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenTagMontag = Value
		End Set
	End Property
	Public Property IdRahmenTagSamstag() As Integer
		Get
			Return m_IdRahmenTagSamstag
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenTagSamstag = Value
		End Set
	End Property
	Public Property IdRahmenTagSonntag() As Integer
		Get
			Return m_IdRahmenTagSonntag
		End Get
		Set(ByVal Value As Integer)
			m_IdRahmenTagSonntag = Value
		End Set
	End Property
	Public Property IdSchriftFeiertag() As Integer
		Get
			Return m_IdSchriftFeiertag
		End Get
		Set(ByVal Value As Integer)
			m_IdSchriftFeiertag = Value
		End Set
	End Property
	Public Property prozentRahmenTitel() As Integer
		Get
			Return m_prozentRahmenTitel
		End Get
		Set(ByVal Value As Integer)
			m_prozentRahmenTitel = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property prozentRahmenBild() As Integer
		Get
			Return m_prozentRahmenBild
		End Get
		Set(ByVal Value As Integer)
			m_prozentRahmenBild = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property prozentSchriftTitel() As Integer
		Get
			Return m_prozentSchriftTitel
		End Get
		Set(ByVal Value As Integer)
			m_prozentSchriftTitel = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property prozentRandBild() As Integer
		Get
			Return m_prozentRandBild
		End Get
		Set(ByVal Value As Integer)
			m_prozentRandBild = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property drehung90() As Integer
		Get
			Return m_drehung90
		End Get
		Set(ByVal Value As Integer)
			m_drehung90 = Value
			Me.neuaufbau = True
		End Set
	End Property

	''' <summary>
	''' True fills the cells column by column, top to bottom. False fills them row by row, left to
	''' right.
	''' </summary>
	Public Property obenNachUnten() As Boolean
		Get
			Return m_obenNachUnten
		End Get
		Set(ByVal Value As Boolean)
			m_obenNachUnten = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' True puts a Monday in the first cell. The month is then padded with blank cells up to its
	''' first day, and the day count grows from 31 to 37 so that six blanks plus 31 days fit.
	''' </summary>
	Public Property montagStart() As Boolean
		Get
			Return m_montagStart
		End Get
		Set(ByVal Value As Boolean)
			m_montagStart = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property wochentageEinmalig() As Boolean
		Get
			Return m_wochentageEinmalig
		End Get
		Set(ByVal Value As Boolean)
			m_wochentageEinmalig = Value
			Me.neuaufbau = True
		End Set
	End Property
	Public Property monatTextMitJahr() As Boolean
		Get
			Return m_monatTextMitJahr
		End Get
		Set(ByVal Value As Boolean)
			m_monatTextMitJahr = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' When True, blank cells before or after the month's days still get their background frames
	''' painted. When False only real days are drawn.
	''' </summary>
	Public Property alleKalenderRahmen() As Boolean
		Get
			Return m_alleKalenderRahmen
		End Get
		Set(ByVal Value As Boolean)
			m_alleKalenderRahmen = Value
		End Set
	End Property
	''' <summary>
	''' When True and the frame border is visible, each frame after the first column or row is moved
	''' back by its border thickness and widened by the same amount. Neighbouring frames then share
	''' one border line instead of drawing two. This setter does not set neuaufbau.
	''' </summary>
	Public Property ausgleichRahmen() As Boolean
		Get
			Return m_ausgleichRahmen
		End Get
		Set(ByVal Value As Boolean)
			m_ausgleichRahmen = Value
		End Set
	End Property
	''' <summary>
	''' Adds a full stop after the day number.
	''' </summary>
	Public Property punktNachZahl() As Boolean
		Get
			Return m_punktNachZahl
		End Get
		Set(ByVal Value As Boolean)
			m_punktNachZahl = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' Puts the weekday name below the day number instead of beside it. Each of the four
	''' combinations with terminUnterWochentag has its own geometry in paint.
	''' </summary>
	Public Property wochentagUnterZahl() As Boolean
		Get
			Return m_wochentagUnterZahl
		End Get
		Set(ByVal Value As Boolean)
			m_wochentagUnterZahl = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' True splits each cell vertically, with the date on top (prozentRahmenDatum percent of the
	''' height) and the appointment area below. False splits it horizontally, with the date area on
	''' the left.
	''' </summary>
	Public Property terminUnterWochentag() As Boolean
		Get
			Return m_terminUnterWochentag
		End Get
		Set(ByVal Value As Boolean)
			m_terminUnterWochentag = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' Adds the localised month name after the day number.
	''' </summary>
	Public Property monatNachDatum() As Boolean
		Get
			Return m_monatNachDatum
		End Get
		Set(ByVal Value As Boolean)
			m_monatNachDatum = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' Adds the year after the month name in the month header.
	''' </summary>
	Public Property jahrNachMonat() As Boolean
		Get
			Return m_jahrNachMonat
		End Get
		Set(ByVal Value As Boolean)
			m_jahrNachMonat = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' When True, a day that has an appointment shows the appointment text and hides the holiday
	''' name. When False both are drawn into the same area.
	''' </summary>
	Public Property terminOderFeiertag() As Boolean
		Get
			Return m_terminOderFeiertag
		End Get
		Set(ByVal Value As Boolean)
			m_terminOderFeiertag = Value
			Me.neuaufbau = True
		End Set
	End Property
	''' <summary>
	''' Dirty flag for the cached bitmap. paint clears it before it rebuilds and again when it
	''' leaves, including when an exception was caught.
	''' </summary>
	Public Property neuaufbau() As Boolean
		Get
			Return m_neuaufbau
		End Get
		Set(ByVal Value As Boolean)
			m_neuaufbau = Value
		End Set
	End Property

#End Region

#Region "Feld"

	''' <summary>
	''' Shared tables indexed as (month, day), with months 1 to 12 and days 1 to 31 in use; index 0
	''' and the days above 31 are never written by berechne. They are shared by every calendar, so
	''' each berechne call overwrites them for all instances.
	''' </summary>
	Private Shared m_wochentag(12, 50) As String
	Private Shared m_termin(12, 50) As String
	Private Shared m_feiertag(12, 50) As String
	Private Shared m_tageImMonat(12) As Integer
	Private Shared m_terminFarbeHintergrund(12, 50) As Color

	Public Shared Property wochentag(ByVal monat, ByVal tag) As String
		Get
			Return m_wochentag(monat, tag)
		End Get
		Set(ByVal Value As String)
			m_wochentag(monat, tag) = Value
		End Set
	End Property
	''' <summary>
	''' Appointment text for a day, which may span several lines. Setting it marks every calendar
	''' for a rebuild through kalender(0).imageNeuzeichnen, so kalender(0) must exist.
	''' </summary>
	Public Shared Property termin(ByVal monat, ByVal tag) As String
		Get
			Return m_termin(monat, tag)
		End Get
		Set(ByVal Value As String)
			m_termin(monat, tag) = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	''' <summary>
	''' Holiday name for a day. berechne clears and refills it for the shared year; an empty string
	''' means no holiday, which paint tests with &gt; "".
	''' </summary>
	Public Shared Property feiertag(ByVal monat, ByVal tag) As String
		Get
			Return m_feiertag(monat, tag)
		End Get
		Set(ByVal Value As String)
			m_feiertag(monat, tag) = Value
		End Set
	End Property
	''' <summary>
	''' Days of each month in the shared year, filled by berechne. paint uses it to tell real days
	''' from padding cells.
	''' </summary>
	Public Shared Property tageImMonat(ByVal monat) As Integer
		Get
			Return m_tageImMonat(monat)
		End Get
		Set(ByVal Value As Integer)
			m_tageImMonat(monat) = Value
		End Set
	End Property
	''' <summary>
	''' Background colour for a day's appointment area. A colour with alpha 0, which is what a
	''' never-set Color holds, means no colour, and paint then falls back to the frame's own fill.
	''' </summary>
	Public Shared Property terminFarbeHintergrund(ByVal monat, ByVal tag) As Color
		Get
			Return m_terminFarbeHintergrund(monat, tag)
		End Get
		Set(ByVal Value As Color)
			m_terminFarbeHintergrund(monat, tag) = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property

#End Region

#Region "Share"

	''' <summary>
	''' Maps each row of the appointment list box to its date in the leap year 2000. Indexes 0 to
	''' 365 give 366 slots, one for every day including 29 February.
	''' </summary>
	Public Shared datesJahr(365) As Date
	''' <summary>
	''' Picture file path for each month, indexed 1 to 12. paint uses the path as the picture
	''' frame's fill and draws the picture only if File.Exists finds the file.
	''' </summary>
	Public Shared pictureMonat(12) As String

	''' <summary>
	''' count is the highest used index of the kalender array. neu starts at index 1, and index 0
	''' holds the entry whose methods are called for the whole list.
	''' </summary>
	Private Shared m_count, m_index, m_jahr As Integer
	Public Shared Property count() As Integer
		Get
			Return m_count
		End Get
		Set(ByVal Value As Integer)
			m_count = Value
		End Set
	End Property
	Public Shared Property index() As Integer
		Get
			Return m_index
		End Get
		Set(ByVal Value As Integer)
			m_index = Value
		End Set
	End Property
	''' <summary>
	''' The year is shared by all calendars. paint moves it forward while it crosses year boundaries
	''' and puts it back before it leaves, and neu resets it to the current year.
	''' </summary>
	Public Shared Property jahr() As Integer
		Get
			Return m_jahr
		End Get
		Set(ByVal Value As Integer)
			m_jahr = Value
		End Set
	End Property

	Private Shared m_feiertagOwn1Text, m_feiertagOwn2Text, m_feiertagOwn3Text, m_feiertagOwn4Text, m_feiertagOwn5Text, m_feiertagOwn6Text, m_feiertagOwn7Text, m_feiertagOwn8Text, m_feiertagOwn9Text, m_feiertagOwn10Text As String
	Private Shared m_feiertagOwn1Date, m_feiertagOwn2Date, m_feiertagOwn3Date, m_feiertagOwn4Date, m_feiertagOwn5Date, m_feiertagOwn6Date, m_feiertagOwn7Date, m_feiertagOwn8Date, m_feiertagOwn9Date, m_feiertagOwn10Date As Date
	''' <summary>
	''' The title text drawn in the title frame. Setting it marks every calendar for a rebuild.
	''' </summary>
	Public Shared Property titel() As String
		Get
			Return m_titel
		End Get
		Set(ByVal Value As String)
			m_titel = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property

	''' <summary>
	''' Master switch for holidays. When it is off, berechne only clears the holiday names and fills
	''' in none, whatever the single switches below say.
	''' </summary>
	Public Shared Property feiertageAn() As Boolean
		Get
			Return m_feiertageAn
		End Get
		Set(ByVal Value As Boolean)
			m_feiertageAn = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagNeujahr() As Boolean
		Get
			Return m_feiertagNeujahr
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagNeujahr = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagHeiligeDreiKönige() As Boolean
		Get
			Return m_feiertagHeiligeDreiKönige
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagHeiligeDreiKönige = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagValentinstag() As Boolean
		Get
			Return m_feiertagValentinstag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagValentinstag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagMaifeiertag() As Boolean
		Get
			Return m_feiertagMaifeiertag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagMaifeiertag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagMariaHimmelfahrt() As Boolean
		Get
			Return m_feiertagMariaHimmelfahrt
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagMariaHimmelfahrt = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagTagDerDeutschenEinheit() As Boolean
		Get
			Return m_feiertagTagDerDeutschenEinheit
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagTagDerDeutschenEinheit = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagReformationstag() As Boolean
		Get
			Return m_feiertagReformationstag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagReformationstag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagAllerheiligen() As Boolean
		Get
			Return m_feiertagAllerheiligen
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagAllerheiligen = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagHeiligabend() As Boolean
		Get
			Return m_feiertagHeiligabend
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagHeiligabend = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagWeihnachtsfeiertag1() As Boolean
		Get
			Return m_feiertagWeihnachtsfeiertag1
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagWeihnachtsfeiertag1 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagWeihnachtsfeiertag2() As Boolean
		Get
			Return m_feiertagWeihnachtsfeiertag2
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagWeihnachtsfeiertag2 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagSilvester() As Boolean
		Get
			Return m_feiertagSilvester
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagSilvester = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagAschermittwoch() As Boolean
		Get
			Return m_feiertagAschermittwoch
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagAschermittwoch = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagKarfreitag() As Boolean
		Get
			Return m_feiertagKarfreitag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagKarfreitag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOstersonntag() As Boolean
		Get
			Return m_feiertagOstersonntag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOstersonntag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOstermontag() As Boolean
		Get
			Return m_feiertagOstermontag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOstermontag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagWeißerSonntag() As Boolean
		Get
			Return m_feiertagWeißerSonntag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagWeißerSonntag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagChristiHimmelfahrt() As Boolean
		Get
			Return m_feiertagChristiHimmelfahrt
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagChristiHimmelfahrt = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagPfingstsonntag() As Boolean
		Get
			Return m_feiertagPfingstsonntag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagPfingstsonntag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagPfingstmontag() As Boolean
		Get
			Return m_feiertagPfingstmontag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagPfingstmontag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagMuttertag() As Boolean
		Get
			Return m_feiertagMuttertag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagMuttertag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagFronleichnam() As Boolean
		Get
			Return m_feiertagFronleichnam
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagFronleichnam = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagBußUndBettag() As Boolean
		Get
			Return m_feiertagBußUndBettag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagBußUndBettag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagAdvent1() As Boolean
		Get
			Return m_feiertagAdvent1
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagAdvent1 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagAdvent2() As Boolean
		Get
			Return m_feiertagAdvent2
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagAdvent2 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagAdvent3() As Boolean
		Get
			Return m_feiertagAdvent3
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagAdvent3 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagAdvent4() As Boolean
		Get
			Return m_feiertagAdvent4
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagAdvent4 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagRosenmontag() As Boolean
		Get
			Return m_feiertagRosenmontag
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagRosenmontag = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	''' <summary>
	''' Switch for a user-defined holiday. berechne uses only the month and the day of
	''' feiertagOwn1Date and ignores its year, so the entry comes back every year.
	''' </summary>
	Public Shared Property feiertagOwn1() As Boolean
		Get
			Return m_feiertagOwn1
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOwn1 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn2() As Boolean
		Get
			Return m_feiertagOwn2
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOwn2 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn3() As Boolean
		Get
			Return m_feiertagOwn3
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOwn3 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn4() As Boolean
		Get
			Return m_feiertagOwn4
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOwn4 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn5() As Boolean
		Get
			Return m_feiertagOwn5
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOwn5 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn6() As Boolean
		Get
			Return m_feiertagOwn6
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOwn6 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn7() As Boolean
		Get
			Return m_feiertagOwn7
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOwn7 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn8() As Boolean
		Get
			Return m_feiertagOwn8
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOwn8 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn9() As Boolean
		Get
			Return m_feiertagOwn9
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOwn9 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn10() As Boolean
		Get
			Return m_feiertagOwn10
		End Get
		Set(ByVal Value As Boolean)
			m_feiertagOwn10 = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property

	Public Shared Property feiertagOwn1Text() As String
		Get
			Return m_feiertagOwn1Text
		End Get
		Set(ByVal Value As String)
			m_feiertagOwn1Text = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn2Text() As String
		Get
			Return m_feiertagOwn2Text
		End Get
		Set(ByVal Value As String)
			m_feiertagOwn2Text = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn3Text() As String
		Get
			Return m_feiertagOwn3Text
		End Get
		Set(ByVal Value As String)
			m_feiertagOwn3Text = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn4Text() As String
		Get
			Return m_feiertagOwn4Text
		End Get
		Set(ByVal Value As String)
			m_feiertagOwn4Text = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn5Text() As String
		Get
			Return m_feiertagOwn5Text
		End Get
		Set(ByVal Value As String)
			m_feiertagOwn5Text = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn6Text() As String
		Get
			Return m_feiertagOwn6Text
		End Get
		Set(ByVal Value As String)
			m_feiertagOwn6Text = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn7Text() As String
		Get
			Return m_feiertagOwn7Text
		End Get
		Set(ByVal Value As String)
			m_feiertagOwn7Text = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn8Text() As String
		Get
			Return m_feiertagOwn8Text
		End Get
		Set(ByVal Value As String)
			m_feiertagOwn8Text = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn9Text() As String
		Get
			Return m_feiertagOwn9Text
		End Get
		Set(ByVal Value As String)
			m_feiertagOwn9Text = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn10Text() As String
		Get
			Return m_feiertagOwn10Text
		End Get
		Set(ByVal Value As String)
			m_feiertagOwn10Text = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn1Date() As Date
		Get
			Return m_feiertagOwn1Date
		End Get
		Set(ByVal Value As Date)
			m_feiertagOwn1Date = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn2Date() As Date
		Get
			Return m_feiertagOwn2Date
		End Get
		Set(ByVal Value As Date)
			m_feiertagOwn2Date = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn3Date() As Date
		Get
			Return m_feiertagOwn3Date
		End Get
		Set(ByVal Value As Date)
			m_feiertagOwn3Date = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn4Date() As Date
		Get
			Return m_feiertagOwn4Date
		End Get
		Set(ByVal Value As Date)
			m_feiertagOwn4Date = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn5Date() As Date
		Get
			Return m_feiertagOwn5Date
		End Get
		Set(ByVal Value As Date)
			m_feiertagOwn5Date = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn6Date() As Date
		Get
			Return m_feiertagOwn6Date
		End Get
		Set(ByVal Value As Date)
			m_feiertagOwn6Date = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn7Date() As Date
		Get
			Return m_feiertagOwn7Date
		End Get
		Set(ByVal Value As Date)
			m_feiertagOwn7Date = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn8Date() As Date
		Get
			Return m_feiertagOwn8Date
		End Get
		Set(ByVal Value As Date)
			m_feiertagOwn8Date = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn9Date() As Date
		Get
			Return m_feiertagOwn9Date
		End Get
		Set(ByVal Value As Date)
			m_feiertagOwn9Date = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property
	Public Shared Property feiertagOwn10Date() As Date
		Get
			Return m_feiertagOwn10Date
		End Get
		Set(ByVal Value As Date)
			m_feiertagOwn10Date = Value
			kalender(0).imageNeuzeichnen()
		End Set
	End Property

#End Region
	Private Shared m_feiertageAn, m_feiertagNeujahr, m_feiertagHeiligeDreiKönige, m_feiertagValentinstag, m_feiertagMaifeiertag, m_feiertagMariaHimmelfahrt, m_feiertagTagDerDeutschenEinheit, m_feiertagReformationstag, m_feiertagAllerheiligen, m_feiertagHeiligabend As Boolean
	Private Shared m_feiertagWeihnachtsfeiertag1, m_feiertagWeihnachtsfeiertag2, m_feiertagSilvester, m_feiertagAschermittwoch, m_feiertagKarfreitag, m_feiertagOstersonntag, m_feiertagOstermontag, m_feiertagWeißerSonntag, m_feiertagChristiHimmelfahrt, m_feiertagPfingstsonntag As Boolean
	Private Shared m_feiertagPfingstmontag, m_feiertagMuttertag, m_feiertagFronleichnam, m_feiertagBußUndBettag, m_feiertagAdvent1, m_feiertagAdvent2, m_feiertagAdvent3, m_feiertagAdvent4, m_feiertagRosenmontag, m_feiertagOwn1 As Boolean
	Private Shared m_feiertagOwn2, m_feiertagOwn3, m_feiertagOwn4, m_feiertagOwn5, m_feiertagOwn6, m_feiertagOwn7, m_feiertagOwn8, m_feiertagOwn9, m_feiertagOwn10, boolShare40 As Boolean


	Private Shared m_titel As String


	''' <summary>
	''' Changing the type sets neuaufbau, because paint uses it to choose the day count, how the
	''' days advance and how the month header is used.
	''' </summary>
	Public Property typ() As MyKalendertyp
		Get
			Return Me.m_typ
		End Get
		Set(ByVal value As MyKalendertyp)
			Me.m_typ = value
			Me.neuaufbau = True
		End Set
	End Property

	''' <summary>
	''' Cached picture of the calendar in screen mode. It is Nothing until the first screen paint,
	''' after a delete, and after any print.
	''' </summary>
	Private kalenderBild As System.Drawing.Bitmap
	Private m_typ As MyKalendertyp

#Region "Methoden"

	''' <summary>
	''' Linear search over indexes 0 to count that returns the first entry with the given id, or -1
	''' if there is none.
	''' </summary>
	Public Function getIndex(ByVal p_id As Integer) As Integer
		Dim i As Integer
		For i = 0 To count
			If kalender(i).id = p_id Then
				getIndex = i
				Exit Function
			End If
		Next
		Return -1
	End Function
	''' <summary>
	''' Removes the calendar with id p_id: disposes its bitmap, passes each of its sub-frame ids to
	''' rahmen(0).deleteUnterrahmen, closes the gap and shrinks the array. p_id must exist, because
	''' the index from getIndex is used without a check.
	''' </summary>
	Public Sub delete(ByVal p_id As Integer)
		Dim i, i1 As Integer
		Dim kall As ClassKalender
		i1 = getIndex(p_id)
		kall = kalender(i1)
		' The bitmap is disposed and the reference cleared before the entry is dropped, so its GDI
		' memory is freed straight away.
		If Not IsNothing(kall.kalenderBild) Then kall.kalenderBild.Dispose()
		kall.kalenderBild = Nothing
		rahmen(0).deleteUnterrahmen(kall.IdRahmenDatumMontag)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenDatumSamstag)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenDatumSonntag)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenHintergrund)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenKalender)
		rahmen(0).deleteUnterrahmen(kall.IDRahmenMonat)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenTagMontag)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenTagSamstag)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenTagSonntag)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenTermin)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenTerminMontag)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenTerminSamstag)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenTerminSonntag)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftDatumMontag)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftDatumSamstag)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftDatumSonntag)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftFeiertag)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftMonat)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftTermin)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftWoche)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftWochentagMontag)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftWochentagSamstag)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftWochentagSonntag)
		rahmen(0).deleteUnterrahmen(kall.IdSchriftTitel)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenTitel)
		rahmen(0).deleteUnterrahmen(kall.IdRahmenBild)

		kall = Nothing

		' Each later entry moves down one slot as a fresh copy, and the moved entry's bitmap is
		' disposed. With count 3 and index 1 deleted, slot 1 gets a copy of 2 and slot 2 a copy of
		' 3; then count becomes 2 and the array keeps indexes 0 to 2.
		If i1 < count Then
			For i = i1 To count - 1
				kalender(i) = copy(kalender(i + 1))
				If Not IsNothing(kalender(i + 1).kalenderBild) Then kalender(i + 1).kalenderBild.Dispose()
			Next
		End If
		count = count - 1
		ReDim Preserve kalender(count)
	End Sub
	''' <summary>
	''' Inside this function the parameter named kalender hides the shared array. The result is a
	''' new instance with the listed settings and no bitmap, and its setters leave neuaufbau True,
	''' so the copy rebuilds the next time it is painted.
	''' </summary>
	Public Function copy(ByVal kalender As ClassKalender) As ClassKalender
		Dim k As New ClassKalender

		k.alleKalenderRahmen = kalender.alleKalenderRahmen
		k.AnzahlMonatX = kalender.AnzahlMonatX
		k.AnzahlMonatY = kalender.AnzahlMonatY
		k.ausgleichRahmen = kalender.ausgleichRahmen
		k.id = kalender.id
		k.IdRahmenDatumMontag = kalender.IdRahmenDatumMontag
		k.IdRahmenDatumSamstag = kalender.IdRahmenDatumSamstag
		k.IdRahmenDatumSonntag = kalender.IdRahmenDatumSonntag
		k.IdRahmenTerminSonntag = kalender.IdRahmenDatumSonntag
		k.IdRahmenHintergrund = kalender.IdRahmenHintergrund
		k.IdRahmenKalender = kalender.IdRahmenKalender
		k.IDRahmenMonat = kalender.IDRahmenMonat
		k.IdRahmenTagMontag = kalender.IdRahmenTagMontag
		k.IdRahmenTagSamstag = kalender.IdRahmenTagSamstag
		k.IdRahmenTagSonntag = kalender.IdRahmenTagSonntag
		k.IdRahmenTermin = kalender.IdRahmenTermin
		k.IdRahmenTerminMontag = kalender.IdRahmenTerminMontag
		k.IdRahmenTerminSamstag = kalender.IdRahmenTerminSamstag
		k.IdRahmenTerminSonntag = kalender.IdRahmenTerminSonntag
		k.IdSchriftDatumMontag = kalender.IdSchriftDatumMontag
		k.IdSchriftDatumSamstag = kalender.IdSchriftDatumSamstag
		k.IdSchriftDatumSonntag = kalender.IdSchriftDatumSonntag
		k.IdSchriftFeiertag = kalender.IdSchriftFeiertag
		k.IdSchriftMonat = kalender.IdSchriftMonat
		k.IdSchriftTermin = kalender.IdSchriftTermin
		k.IdSchriftWoche = kalender.IdSchriftWoche
		k.IdSchriftWochentagMontag = kalender.IdSchriftWochentagMontag
		k.IdSchriftWochentagSamstag = kalender.IdSchriftWochentagSamstag
		k.IdSchriftWochentagSonntag = kalender.IdSchriftWochentagSonntag
		k.IdRahmenTitel = kalender.IdRahmenTitel
		k.IdRahmenBild = kalender.IdRahmenBild
		k.IdSchriftTitel = kalender.IdSchriftTitel
		k.jahrNachMonat = kalender.jahrNachMonat
		k.monat = kalender.monat
		k.monatNachDatum = kalender.monatNachDatum
		k.monatTextMitJahr = kalender.monatTextMitJahr
		k.montagStart = kalender.montagStart
		k.obenNachUnten = kalender.obenNachUnten
		k.prozentRahmenDatum = kalender.prozentRahmenDatum
		k.ProzentRahmenHöheWochentag = kalender.ProzentRahmenHöheWochentag
		k.ProzentRahmenHöheZahl = kalender.ProzentRahmenHöheZahl
		k.prozentRahmenMonat = kalender.prozentRahmenMonat
		k.prozentRahmenWochentag = kalender.prozentRahmenWochentag
		k.prozentRandKalender = kalender.prozentRandKalender
		k.ProzentSchriftAusgleichFeiertag = kalender.ProzentSchriftAusgleichFeiertag
		k.ProzentSchriftAusgleichMonat = kalender.ProzentSchriftAusgleichMonat
		k.ProzentSchriftAusgleichTermin = kalender.ProzentSchriftAusgleichTermin
		k.prozentSchriftAusgleichWoche = kalender.prozentSchriftAusgleichWoche
		k.ProzentSchriftAusgleichWochentag = kalender.ProzentSchriftAusgleichWochentag
		k.ProzentSchriftAusgleichZahl = kalender.ProzentSchriftAusgleichZahl
		k.prozentSchriftDatum = kalender.prozentSchriftDatum
		k.prozentSchriftFeiertag = kalender.prozentSchriftFeiertag
		k.ProzentSchriftTermin = kalender.ProzentSchriftTermin
		k.prozentSchriftMonat = kalender.prozentSchriftMonat
		k.prozentSchriftWoche = kalender.prozentSchriftWoche
		k.prozentSchriftWochentag = kalender.prozentSchriftWochentag
		k.prozentSchriftTitel = kalender.prozentSchriftTitel
		k.prozentRahmenTitel = kalender.prozentRahmenTitel
		k.prozentRahmenBild = kalender.prozentRahmenBild
		k.prozentRandBild = kalender.prozentRandBild
		k.punktNachZahl = kalender.punktNachZahl
		k.spalten = kalender.spalten
		k.terminOderFeiertag = kalender.terminOderFeiertag
		k.terminUnterWochentag = kalender.terminUnterWochentag
		k.terminZeilen = kalender.terminZeilen
		k.Textabstand = kalender.Textabstand
		k.typ = kalender.typ
		k.winkel = kalender.winkel
		k.wochentageEinmalig = kalender.wochentageEinmalig
		k.wochentagTextlänge = kalender.wochentagTextlänge
		k.wochentagUnterZahl = kalender.wochentagUnterZahl

		Return k

	End Function
	''' <summary>
	''' Appends a calendar with default settings at index count + 1. It creates no frames, so
	''' addRahmen must be called on the new entry before it can be painted.
	''' </summary>
	Public Function neu(ByVal p_id As Integer)

		count += 1
		ReDim Preserve kalender(count)
		' erzeuge eine neue kalender
		kalender(count) = New ClassKalender
		With kalender(count)
			.id = p_id
			.winkel = 0
			.typ = MyKalendertyp.Monat
			' jahr has no leading dot because it is Shared. Adding a calendar therefore moves
			' every calendar to the current year.
			jahr = Today().Year
			.monat = 1
			.AnzahlMonatX = 1
			.AnzahlMonatY = 1
			.prozentRahmenMonat = 9
			.prozentRahmenDatum = 20
			.prozentRahmenWochentag = 50
			.prozentRandKalender = 0
			.prozentSchriftWochentag = 100
			.prozentSchriftDatum = 100
			.prozentSchriftWoche = 100
			.prozentSchriftFeiertag = 100
			.prozentRahmenBild = 60
			.prozentRahmenTitel = 5
			.prozentSchriftTitel = 100
			.prozentRandBild = 5
			.wochentagTextlänge = 2
			.spalten = 1
			.montagStart = False
			.wochentageEinmalig = False
			.obenNachUnten = False
			.monatTextMitJahr = False
			.alleKalenderRahmen = True
			.ausgleichRahmen = True
			.punktNachZahl = False
			.ProzentSchriftTermin = 100
			.ProzentRahmenHöheWochentag = 100
			.ProzentRahmenHöheZahl = 100
			.prozentSchriftMonat = 100
			.Textabstand = 0.5
			.wochentagUnterZahl = False
			.ProzentSchriftAusgleichTermin = 0
			.ProzentSchriftAusgleichWochentag = 0
			.ProzentSchriftAusgleichZahl = 0
			.ProzentSchriftAusgleichFeiertag = 0
			.monatNachDatum = False
			.terminZeilen = 1
			.terminOderFeiertag = True
		End With
	End Function
	''' <summary>
	''' Creates every sub-frame through rahmen(0).add, either as a form or as a text frame, and
	''' keeps each returned id in the matching Id field. Each new frame is made not selectable and
	''' grouped under this calendar's id, and then gets its default look in formen or schrift.
	''' </summary>
	Public Sub addRahmen()
		Dim neueId As Integer
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenTitel = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.Black
			.rahmenStärke = 0.4
			.rahmenSichtbar = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftTitel = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.füllungColor1 = Color.LightGray
			.Bold = True
			.StringformatAlignment = StringAlignment.Center
			.StringformatLinealignment = StringAlignment.Center
			.stretchHeight = True
		End With

		' The picture frame starts hidden, so the title and the grid take the whole area until it
		' is switched on.
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenBild = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
			.sichtbar = False
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.White
			.füllungBildmuster = 0
			.rahmenSichtbar = False
			.füllungFarbart = 7
			.imageCenter = True
		End With

		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenHintergrund = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.LightGray
			.rahmenStärke = 0.4
			.rahmenSichtbar = True
		End With

		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IDRahmenMonat = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.LightGray
			.rahmenStärke = 0.4
			.rahmenSichtbar = True
		End With

		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftMonat = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.Bold = True
			.füllungColor1 = Color.Black
			.StringformatAlignment = StringAlignment.Center
			.StringformatLinealignment = StringAlignment.Center
			.stretchHeight = True
		End With

		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenKalender = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.White
			.rahmenSichtbar = True
		End With

		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenTagMontag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.White
			.rahmenSichtbar = True
		End With

		' The Saturday variants start with a Gainsboro background, and the Sunday and holiday
		' variants with a LightGray one. The matching text frames further down start in red and
		' bold.
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenTagSamstag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.Gainsboro
			.rahmenSichtbar = True
		End With

		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenTagSonntag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.LightGray
			.rahmenSichtbar = True
		End With

		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenTerminMontag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.White
			.rahmenSichtbar = True
		End With

		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenTerminSamstag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.Gainsboro
			.rahmenSichtbar = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenTerminSonntag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.LightGray
			.rahmenSichtbar = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenDatumMontag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.White
			.rahmenSichtbar = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenDatumSamstag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.Gainsboro
			.rahmenSichtbar = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenDatumSonntag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.LightGray
			.rahmenSichtbar = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftDatumMontag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.füllungColor1 = Color.Black
			.StringformatAlignment = StringAlignment.Far
			.StringformatLinealignment = StringAlignment.Center
			.stretchHeight = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftDatumSamstag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.füllungColor1 = Color.Red
			.Bold = True
			.StringformatAlignment = StringAlignment.Far
			.StringformatLinealignment = StringAlignment.Center
			.stretchHeight = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftDatumSonntag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.füllungColor1 = Color.Red
			.Bold = True
			.StringformatAlignment = StringAlignment.Far
			.StringformatLinealignment = StringAlignment.Center
			.stretchHeight = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftWochentagMontag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.füllungColor1 = Color.Black
			.StringformatAlignment = StringAlignment.Near
			.StringformatLinealignment = StringAlignment.Center
			.stretchHeight = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftWochentagSamstag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.füllungColor1 = Color.Red
			.Bold = True
			.StringformatAlignment = StringAlignment.Near
			.StringformatLinealignment = StringAlignment.Center
			.stretchHeight = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftWochentagSonntag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.füllungColor1 = Color.Red
			.Bold = True
			.StringformatAlignment = StringAlignment.Near
			.StringformatLinealignment = StringAlignment.Center
			.stretchHeight = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Form, -1, id)
		IdRahmenTermin = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With formen(formen(0).getIndex(neueId))
			.füllungColor1 = Color.Black
			.rahmenSichtbar = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftTermin = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.füllungColor1 = Color.Black
			.StringformatAlignment = StringAlignment.Near
			.StringformatLinealignment = StringAlignment.Center
			.stretchHeight = True
		End With
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftFeiertag = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.füllungColor1 = Color.Red
			.StringformatAlignment = StringAlignment.Near
			.StringformatLinealignment = StringAlignment.Center
			.stretchHeight = True
		End With
		' The week number is aligned to the top right and drawn in grey. paint shows it only in
		' Monday cells.
		neueId = rahmen(0).add(ClassRahmen.MyRahmentyp.Schrift, -1, id)
		IdSchriftWoche = neueId
		With rahmen(rahmen(0).getIndex(neueId))
			.seleketierbar = False
			.idGruppenRahmen = Me.id
		End With
		With schrift(schrift(0).getIndex(neueId))
			.füllungColor1 = Color.Gray
			.StringformatAlignment = StringAlignment.Far
			.StringformatLinealignment = StringAlignment.Near
			.stretchHeight = True
		End With
	End Sub
	''' <summary>
	''' Resets the list to a single blank instance at index 0, which stays as the entry that shared
	''' calls go through.
	''' </summary>
	Public Sub clear()
		count = 0
		ReDim kalender(count)
		kalender(count) = New ClassKalender
	End Sub
	''' <summary>
	''' Writes every setting to the already opened file number 1, one value per WriteLine, in the
	''' order load reads them. Any change to the order or to the number of values must be made in
	''' both methods.
	''' </summary>
	Public Sub save()
		Dim f As Single = 0
		WriteLine(1, id)
		WriteLine(1, alleKalenderRahmen)
		WriteLine(1, AnzahlMonatX)
		WriteLine(1, AnzahlMonatY)
		WriteLine(1, ausgleichRahmen)
		WriteLine(1, IdRahmenTitel)
		WriteLine(1, IdRahmenBild)
		WriteLine(1, IdSchriftTitel)
		WriteLine(1, IdRahmenDatumMontag)
		WriteLine(1, IdRahmenDatumSamstag)
		WriteLine(1, IdRahmenDatumSonntag)
		WriteLine(1, IdRahmenHintergrund)
		WriteLine(1, IdRahmenKalender)
		WriteLine(1, IDRahmenMonat)
		WriteLine(1, IdRahmenTagMontag)
		WriteLine(1, IdRahmenTagSamstag)
		WriteLine(1, IdRahmenTagSonntag)
		WriteLine(1, IdRahmenTermin)
		WriteLine(1, IdRahmenTerminMontag)
		WriteLine(1, IdRahmenTerminSamstag)
		WriteLine(1, IdRahmenTerminSonntag)
		WriteLine(1, IdSchriftDatumMontag)
		WriteLine(1, IdRahmenTerminSamstag)
		WriteLine(1, IdRahmenTerminSonntag)
		WriteLine(1, IdSchriftDatumMontag)
		WriteLine(1, IdSchriftDatumSamstag)
		WriteLine(1, IdSchriftDatumSonntag)
		WriteLine(1, IdSchriftMonat)
		WriteLine(1, IdSchriftTermin)
		WriteLine(1, IdSchriftWoche)
		WriteLine(1, IdSchriftWochentagMontag)
		WriteLine(1, IdSchriftWochentagSamstag)
		WriteLine(1, IdSchriftWochentagSonntag)
		WriteLine(1, IdSchriftFeiertag)
		WriteLine(1, monat)
		WriteLine(1, monatNachDatum)
		WriteLine(1, monatTextMitJahr)
		WriteLine(1, montagStart)
		WriteLine(1, obenNachUnten)
		WriteLine(1, jahrNachMonat)
		WriteLine(1, prozentRahmenDatum)
		WriteLine(1, ProzentRahmenHöheWochentag)
		WriteLine(1, ProzentRahmenHöheZahl)
		WriteLine(1, prozentRahmenMonat)
		WriteLine(1, prozentRahmenWochentag)
		WriteLine(1, prozentRandKalender)
		WriteLine(1, ProzentSchriftAusgleichMonat)
		WriteLine(1, ProzentSchriftAusgleichTermin)
		WriteLine(1, prozentSchriftAusgleichWoche)
		WriteLine(1, ProzentSchriftAusgleichWochentag)
		WriteLine(1, ProzentSchriftAusgleichZahl)
		WriteLine(1, ProzentSchriftAusgleichFeiertag)
		WriteLine(1, prozentSchriftDatum)
		WriteLine(1, ProzentSchriftTermin)
		WriteLine(1, prozentSchriftMonat)
		WriteLine(1, prozentSchriftWoche)
		WriteLine(1, prozentSchriftWochentag)
		WriteLine(1, prozentSchriftFeiertag)
		WriteLine(1, prozentRahmenTitel)
		WriteLine(1, prozentRahmenBild)
		WriteLine(1, prozentSchriftTitel)
		WriteLine(1, prozentRandBild)
		WriteLine(1, punktNachZahl)
		WriteLine(1, spalten)
		WriteLine(1, terminUnterWochentag)
		WriteLine(1, terminZeilen)
		WriteLine(1, Textabstand)
		WriteLine(1, typ)
		WriteLine(1, winkel)
		WriteLine(1, wochentageEinmalig)
		WriteLine(1, wochentagTextlänge)
		WriteLine(1, wochentagUnterZahl)
		WriteLine(1, terminOderFeiertag)
		' Reserve block: ten strings, ten Single values, ten Boolean values and three colour
		' values as ARGB integers. They keep room in the file format for new settings.
		WriteLine(1, "Reserve") '1 bis 10
		WriteLine(1, "")
		WriteLine(1, "")
		WriteLine(1, "")
		WriteLine(1, "")
		WriteLine(1, "")
		WriteLine(1, "")
		WriteLine(1, "")
		WriteLine(1, "")
		WriteLine(1, "")
		WriteLine(1, f) '1 bis 10
		WriteLine(1, f)
		WriteLine(1, f)
		WriteLine(1, f)
		WriteLine(1, f)
		WriteLine(1, f)
		WriteLine(1, f)
		WriteLine(1, f)
		WriteLine(1, f)
		WriteLine(1, f)
		WriteLine(1, False) '1 bis 10
		WriteLine(1, False)
		WriteLine(1, False)
		WriteLine(1, False)
		WriteLine(1, False)
		WriteLine(1, False)
		WriteLine(1, False)
		WriteLine(1, False)
		WriteLine(1, False)
		WriteLine(1, False)
		WriteLine(1, Color.Black.ToArgb) '1 bis 10
		WriteLine(1, Color.Black.ToArgb)
		WriteLine(1, Color.Black.ToArgb)

	End Sub
	''' <summary>
	''' Reads back, in the same order, the values that save wrote from file number 1. Assigning them
	''' through the properties sets neuaufbau, so the loaded calendar is drawn fresh.
	''' </summary>
	Public Sub load()
		Dim s As String
		Dim f As Single
		Dim b As Boolean
		Dim c As Color

		Input(1, id)
		Input(1, alleKalenderRahmen)
		Input(1, AnzahlMonatX)
		Input(1, AnzahlMonatY)
		Input(1, ausgleichRahmen)
		Input(1, IdRahmenTitel)
		Input(1, IdRahmenBild)
		Input(1, IdSchriftTitel)
		Input(1, IdRahmenDatumMontag)
		Input(1, IdRahmenDatumSamstag)
		Input(1, IdRahmenDatumSonntag)
		Input(1, IdRahmenHintergrund)
		Input(1, IdRahmenKalender)
		Input(1, IDRahmenMonat)
		Input(1, IdRahmenTagMontag)
		Input(1, IdRahmenTagSamstag)
		Input(1, IdRahmenTagSonntag)
		Input(1, IdRahmenTermin)
		Input(1, IdRahmenTerminMontag)
		Input(1, IdRahmenTerminSamstag)
		Input(1, IdRahmenTerminSonntag)
		Input(1, IdSchriftDatumMontag)
		Input(1, IdRahmenTerminSamstag)
		Input(1, IdRahmenTerminSonntag)
		Input(1, IdSchriftDatumMontag)
		Input(1, IdSchriftDatumSamstag)
		Input(1, IdSchriftDatumSonntag)
		Input(1, IdSchriftMonat)
		Input(1, IdSchriftTermin)
		Input(1, IdSchriftWoche)
		Input(1, IdSchriftWochentagMontag)
		Input(1, IdSchriftWochentagSamstag)
		Input(1, IdSchriftWochentagSonntag)
		Input(1, IdSchriftFeiertag)
		Input(1, monat)
		Input(1, monatNachDatum)
		Input(1, monatTextMitJahr)
		Input(1, montagStart)
		Input(1, obenNachUnten)
		Input(1, jahrNachMonat)
		Input(1, prozentRahmenDatum)
		Input(1, ProzentRahmenHöheWochentag)
		Input(1, ProzentRahmenHöheZahl)
		Input(1, prozentRahmenMonat)
		Input(1, prozentRahmenWochentag)
		Input(1, prozentRandKalender)
		Input(1, ProzentSchriftAusgleichMonat)
		Input(1, ProzentSchriftAusgleichTermin)
		Input(1, prozentSchriftAusgleichWoche)
		Input(1, ProzentSchriftAusgleichWochentag)
		Input(1, ProzentSchriftAusgleichZahl)
		Input(1, ProzentSchriftAusgleichFeiertag)
		Input(1, prozentSchriftDatum)
		Input(1, ProzentSchriftTermin)
		Input(1, prozentSchriftMonat)
		Input(1, prozentSchriftWoche)
		Input(1, prozentSchriftWochentag)
		Input(1, prozentSchriftFeiertag)
		Input(1, prozentRahmenTitel)
		Input(1, prozentRahmenBild)
		Input(1, prozentSchriftTitel)
		Input(1, prozentRandBild)
		Input(1, punktNachZahl)
		Input(1, spalten)
		Input(1, terminUnterWochentag)
		Input(1, terminZeilen)
		Input(1, Textabstand)
		Input(1, typ)
		Input(1, winkel)
		Input(1, wochentageEinmalig)
		Input(1, wochentagTextlänge)
		Input(1, wochentagUnterZahl)
		Input(1, terminOderFeiertag)
		' The reserve values are read into throw-away locals only to move the file position past
		' them.
		Input(1, s)
		Input(1, s)
		Input(1, s)
		Input(1, s)
		Input(1, s)
		Input(1, s)
		Input(1, s)
		Input(1, s)
		Input(1, s)
		Input(1, s)
		Input(1, f)
		Input(1, f)
		Input(1, f)
		Input(1, f)
		Input(1, f)
		Input(1, f)
		Input(1, f)
		Input(1, f)
		Input(1, f)
		Input(1, f)
		Input(1, b)
		Input(1, b)
		Input(1, b)
		Input(1, b)
		Input(1, b)
		Input(1, b)
		Input(1, b)
		Input(1, b)
		Input(1, b)
		Input(1, b)
		Input(1, c.ToArgb)
		Input(1, c.ToArgb)
		Input(1, c.ToArgb)
	End Sub

#Region "Kalenderdaten"
	''' <summary>
	''' Turns .NET's Sunday=0 numbering into a Monday-first numbering from 1 to 7. Monday (1) gives
	''' (1+6) Mod 7 + 1 = 1, and Sunday (0) gives (0+6) Mod 7 + 1 = 7.
	''' </summary>
	Public Shared Function GetDayOfWeek(ByVal [date] As System.DateTime) As Integer
		Return (CInt([date].DayOfWeek) + 6) Mod 7 + 1
	End Function
	''' <summary>
	''' Returns the Monday of the given ISO week. Week 1 always contains 4 January, so the code goes
	''' back from 4 January to its Monday. For 2021, 4 January is a Monday, so week 1 starts on 4
	''' January and week 5 starts 28 days later, on 1 February. For 2015, 4 January is a Sunday (7),
	''' so week 1 starts 6 days earlier, on 29 December 2014.
	''' </summary>
	Public Shared Function GetStartOfCalendarWeek(ByVal year As Integer, ByVal calendarWeek As Integer) As System.DateTime
		Dim date1 As System.DateTime = New DateTime(year, 1, 4)
		Dim wochentagNr As Integer = GetDayOfWeek(date1)
		Dim date2 As System.DateTime = date1.AddDays(1 - wochentagNr)
		Return date2.AddDays((calendarWeek - 1) * 7)
	End Function
	''' <summary>
	''' The days between the Mondays of week 1 of this year and of the next year, divided by 7. For
	''' 2020 that is 30 December 2019 to 4 January 2021, 371 days, so 53 weeks.
	''' </summary>
	Public Shared Function GetNumberOfCalenderWeeks(ByVal year As Integer) As Integer
		Dim zeitspanne As TimeSpan = GetStartOfCalendarWeek(year + 1, 1).Subtract(GetStartOfCalendarWeek(year, 1))
		Return zeitspanne.Days \ 7
	End Function
	''' <summary>
	''' Immutable pair of ISO week and week-year. The year can differ from the calendar year of the
	''' date near the turn of the year.
	''' </summary>
	Public Structure CalendarWeek
		Public ReadOnly Week As Integer
		Public ReadOnly Year As Integer
		Public Sub New(ByVal p_week As Integer, ByVal p_year As Integer)
			Week = p_week
			Year = p_year
		End Sub
		Public Overrides Function ToString() As String
			Return String.Format("KW {0} {1}", Week, Year)
		End Function
	End Structure
	''' <summary>
	''' Finds the ISO week in three cases: on or after next year's week 1 it is week 1 of the next
	''' year; on or after this year's week 1 it is the whole weeks since that Monday plus 1;
	''' otherwise it is the last week of the year before.
	''' </summary>
	Public Shared Function GetCalendarWeek(ByVal dateOfInterest As Date) As CalendarWeek
		Dim year As Integer = dateOfInterest.Year
		Dim date1 As Date = GetStartOfCalendarWeek(year, 1)
		Dim date2 As Date = GetStartOfCalendarWeek(year + 1, 1)
		' Example: 31 December 2019 is on or after 30 December 2019, the start of week 1 of 2020,
		' so the result is week 1 of 2020.
		If dateOfInterest >= date2 Then
			Return New CalendarWeek(1, year + 1)
		End If
		If dateOfInterest >= date1 Then
			Dim zeitspanne As TimeSpan = dateOfInterest.Subtract(date1)
			Return New CalendarWeek(zeitspanne.Days \ 7 + 1, year)
		End If
		' Example: 1 January 2021 lies before 4 January 2021, so the result is the last week of
		' 2020, which is 53.
		Return New CalendarWeek(GetNumberOfCalenderWeeks(year - 1), year - 1)
	End Function
	''' <summary>
	''' Easter Sunday for a year: after 1582 with the Gregorian formula in the first branch,
	''' otherwise with the Julian formula. Years below 1 throw. For 2024 the first branch gives
	''' a=10, h=4, l=5, m=0, so n=123\31=3 and p=123 Mod 31=30, which is 31 March 2024.
	''' </summary>
	Public Shared Function GetEasterDate(ByVal year As Integer) As DateTime
		If (year < 1) Then Throw New ArgumentOutOfRangeException("Berechnung des Osterdatums nur ab dem Jahr 1 möglich")
		If (year > 1582) Then
			Dim a As Integer = year Mod 19
			Dim b As Integer = year \ 100
			Dim c As Integer = year Mod 100
			Dim d As Integer = b \ 4
			Dim e As Integer = b Mod 4
			Dim f As Integer = (b + 8) \ 25
			Dim g As Integer = (b - f + 1) \ 3
			Dim h As Integer = (19 * a + b - d - g + 15) Mod 30
			Dim i As Integer = c \ 4
			Dim k As Integer = c Mod 4
			Dim l As Integer = (32 + 2 * e + 2 * i - h - k) Mod 7
			Dim m As Integer = (a + 11 * h + 22 * l) \ 451
			Dim n As Integer = (h + l - 7 * m + 114) \ 31
			Dim p As Integer = (h + l - 7 * m + 114) Mod 31
			Return New DateTime(year, n, p + 1)
		Else
			Dim a As Integer = year Mod 4
			Dim b As Integer = year Mod 7
			Dim c As Integer = year Mod 19
			Dim d As Integer = (19 * c + 15) Mod 30
			Dim e As Integer = (2 * a + 4 * b - d + 34) Mod 7
			Dim f As Integer = (d + e + 114) \ 31
			Dim g As Integer = (d + e + 114) Mod 31
			Return New DateTime(year, f, g + 1)
		End If

	End Function
#End Region


	''' <summary>
	''' Fills the shared tables for the shared year: days per month, the weekday name of every day
	''' and, when holidays are switched on, the holiday names. Entries set later overwrite earlier
	''' ones for the same day, so the fixed dates beat the Easter-based ones and the user-defined
	''' holidays beat both.
	''' </summary>
	Public Sub berechne()
		Dim date1 As Date
		Dim i1, i2, i3, i4, k1, k2, k3 As Integer
		Dim dateOstern, dateDezember25, dateSonntag, d, dateFeiertag As Date
		' A year below 1 would make the date constructors throw, so it falls back to the current
		' year.
		If jahr < 1 Then jahr = Today.Year


		For i1 = 1 To 12
			tageImMonat(i1) = DateTime.DaysInMonth(jahr, i1)
		Next

		' Every holiday name is cleared before the holidays are set again, so a holiday that was
		' switched off does not stay in the table. Only days that exist in the month are touched.
		For i1 = 1 To 12
			For i4 = 1 To tageImMonat(i1)
				feiertag(i1, i4) = ""
				date1 = New DateTime(jahr, i1, i4)
				' Weekday with its default Sunday-first numbering gives 1 for Sunday up to 7 for
				' Saturday, and that number picks the resource key Wochentag1 to Wochentag7.
				i2 = Weekday(date1)
				wochentag(i1, i4) = sprache.GetString("Wochentag" & i2)
				If wochentagTextlänge > 0 Then wochentag(i1, i4) = Left(wochentag(i1, i4), wochentagTextlänge)
			Next
		Next

		If Me.feiertageAn Then
			dateOstern = GetEasterDate(jahr)
			If (Me.feiertagRosenmontag) Then
				' Rosenmontag is 48 days before Easter and Aschermittwoch 46 days before. For
				' Easter on 31 March 2024 they fall on 12 and 14 February.
				d = dateOstern.AddDays(-2 * 24)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagRosenmontag")
			End If
			If (Me.feiertagAschermittwoch) Then
				d = dateOstern.AddDays(-2 * 23)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagAschermittwoch")
			End If
			If (Me.feiertagKarfreitag) Then
				d = dateOstern.AddDays(-2)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagKarfreitag")
			End If

			If (Me.feiertagOstersonntag) Then
				feiertag(dateOstern.Month, dateOstern.Day) = sprache.GetString("FeiertagOstersonntag")
			End If

			If (Me.feiertagOstermontag) Then
				d = dateOstern.AddDays(1)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagOstermontag")
			End If
			If (Me.feiertagWeißerSonntag) Then
				d = dateOstern.AddDays(7)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagWeißerSonntag")
			End If
			If (Me.feiertagChristiHimmelfahrt) Then
				' Offsets from Easter: Christi Himmelfahrt +39, Pfingstsonntag +49, Pfingstmontag
				' +50 and Fronleichnam +60. In 2024 that gives 9 May, 19 May, 20 May and 30 May.
				d = dateOstern.AddDays(39)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagChristiHimmelfahrt")
			End If
			If (Me.feiertagPfingstsonntag) Then
				d = dateOstern.AddDays(49)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagPfingstsonntag")
			End If
			If (Me.feiertagPfingstmontag) Then
				d = dateOstern.AddDays(50)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagPfingstmontag")
			End If
			' Second Sunday in May. k1 is the Monday-first index (0 to 6) of 1 May, and 14 - k1 is
			' the day number. In 2024, 1 May is a Wednesday, so k1=2 and the date is 12 May. If
			' that Sunday is Pentecost, the date moves one week earlier.
			If (Me.feiertagMuttertag) Then
				d = New DateTime(jahr, 5, 1)
				dateSonntag = d
				k1 = (CInt(d.DayOfWeek) + 6) Mod 7
				k2 = 7 * 2 - k1
				d = New DateTime(jahr, 5, k2)
				dateFeiertag = d
				If dateFeiertag = dateOstern.AddDays(49) Then dateFeiertag = dateFeiertag.AddDays(-7)
				feiertag(dateFeiertag.Month, dateFeiertag.Day) = sprache.GetString("FeiertagMuttertag")
			End If
			If (Me.feiertagFronleichnam) Then
				d = dateOstern.AddDays(60)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagFronleichnam")
			End If
			' Finds the fourth Advent, the last Sunday before 25 December, and then goes back
			' three weeks to the first Advent. In 2024, 25 December is a Wednesday, so k1=2 and
			' k2=-3, which gives 22 December, and 21 days before that is 1 December. If 25
			' December is a Sunday, k2=-7 puts the fourth Advent on 18 December.
			d = New DateTime(jahr, 12, 25)
			dateDezember25 = d
			k1 = (CInt(dateDezember25.DayOfWeek) + 6) Mod 7
			k2 = 0 - k1 - 1
			dateSonntag = dateDezember25.AddDays(k2 - 21)
			If (Me.feiertagBußUndBettag) Then
				' Buß- und Bettag is the Wednesday 11 days before the first Advent: 20 November in
				' 2024.
				d = dateSonntag.AddDays(-11)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagBußUndBettag")
			End If
			If (Me.feiertagAdvent1) Then
				feiertag(dateSonntag.Month, dateSonntag.Day) = sprache.GetString("FeiertagAdvent1")
			End If
			If (Me.feiertagAdvent2) Then
				d = dateSonntag.AddDays(7)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagAdvent2")
			End If
			If (Me.feiertagAdvent3) Then
				d = dateSonntag.AddDays(14)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagAdvent3")
			End If
			If (Me.feiertagAdvent4) Then
				d = dateSonntag.AddDays(21)
				feiertag(d.Month, d.Day) = sprache.GetString("FeiertagAdvent4")
			End If

			' Fixed-date holidays are written after the Easter-based and Advent ones, so they win
			' on the same day.
			If (Me.feiertagNeujahr) Then
				feiertag(1, 1) = sprache.GetString("FeiertagNeujahr")
			End If
			If (Me.feiertagHeiligeDreiKönige) Then
				feiertag(1, 6) = sprache.GetString("FeiertagHeiligeDreiKönige")
			End If
			If (Me.feiertagValentinstag) Then
				feiertag(2, 14) = sprache.GetString("FeiertagValentinstag")
			End If
			If (Me.feiertagMaifeiertag) Then
				feiertag(5, 1) = sprache.GetString("FeiertagMaifeiertag")
			End If
			If (Me.feiertagMariaHimmelfahrt) Then
				feiertag(8, 15) = sprache.GetString("FeiertagMariaHimmelfahrt")
			End If
			If (Me.feiertagTagDerDeutschenEinheit) Then
				feiertag(10, 3) = sprache.GetString("FeiertagTagderDeutschenEinheit")
			End If
			If (Me.feiertagReformationstag) Then
				feiertag(10, 31) = sprache.GetString("FeiertagReformationstag")
			End If
			If (Me.feiertagAllerheiligen) Then
				feiertag(11, 1) = sprache.GetString("FeiertagAllerheiligen")
			End If
			If (Me.feiertagHeiligabend) Then
				feiertag(12, 24) = sprache.GetString("FeiertagHeiligabend")
			End If
			If (Me.feiertagWeihnachtsfeiertag1) Then
				feiertag(12, 25) = sprache.GetString("FeiertagWeihnachtsfeiertag1")
			End If
			If (Me.feiertagWeihnachtsfeiertag2) Then
				feiertag(12, 26) = sprache.GetString("FeiertagWeihnachtsfeiertag2")
			End If
			If (Me.feiertagSilvester) Then
				feiertag(12, 31) = sprache.GetString("FeiertagSilvester")
			End If
			' The user-defined holidays come last and overwrite any built-in name on the same
			' month and day.
			If Me.feiertagOwn1 Then
				d = Me.feiertagOwn1Date
				feiertag(d.Month, d.Day) = Me.feiertagOwn1Text
			End If
			If Me.feiertagOwn2 Then
				d = Me.feiertagOwn2Date
				feiertag(d.Month, d.Day) = Me.feiertagOwn2Text
			End If
			If Me.feiertagOwn3 Then
				d = Me.feiertagOwn3Date
				feiertag(d.Month, d.Day) = Me.feiertagOwn3Text
			End If
			If Me.feiertagOwn4 Then
				d = Me.feiertagOwn4Date
				feiertag(d.Month, d.Day) = Me.feiertagOwn4Text
			End If
			If Me.feiertagOwn5 Then
				d = Me.feiertagOwn5Date
				feiertag(d.Month, d.Day) = Me.feiertagOwn5Text
			End If
			If Me.feiertagOwn6 Then
				d = Me.feiertagOwn6Date
				feiertag(d.Month, d.Day) = Me.feiertagOwn6Text
			End If
			If Me.feiertagOwn7 Then
				d = Me.feiertagOwn7Date
				feiertag(d.Month, d.Day) = Me.feiertagOwn7Text
			End If
			If Me.feiertagOwn8 Then
				d = Me.feiertagOwn8Date
				feiertag(d.Month, d.Day) = Me.feiertagOwn8Text
			End If
			If Me.feiertagOwn9 Then
				d = Me.feiertagOwn9Date
				feiertag(d.Month, d.Day) = Me.feiertagOwn9Text
			End If
			If Me.feiertagOwn10 Then
				d = Me.feiertagOwn10Date
				feiertag(d.Month, d.Day) = Me.feiertagOwn10Text
			End If
		End If

	End Sub
	''' <summary>
	''' Draws the calendar onto p_gr. On screen it builds the cached bitmap first when needed, then
	''' copies it into the frame rectangle. When printing it draws straight onto p_gr at the frame's
	''' position. monat and jahr are changed during drawing and put back from i1 and i2 afterwards.
	''' </summary>
	Public Function paint(ByVal p_gr As System.Drawing.Graphics)
		Try
			Dim rect, r, rectKalender As RectangleF
			Dim i1, i2, fw, tage As Integer
			Dim tag As Integer
			Dim graph As Graphics
			Dim rahmenDatum, rahmenWochentag, rahmenTermin As Object
			Dim schriftDatum, schriftWochentag As Object
			Dim woche As CalendarWeek
			Dim differenzX, differenzY As Single
			Dim x1, x2, y1, y2 As Single
			Dim spalte, zeile As Single
			Dim iMont, startTag As Integer
			Dim c As Color

			' monat and jahr move forward while the blocks and days are drawn, so their starting
			' values are kept here and restored after the grid and after the picture frame.
			i1 = Me.monat
			i2 = Me.jahr
			tag = 1

			' Printing always drops the cached bitmap, so the next screen paint after a print
			' rebuilds it. So does a frame resized since the bitmap was made.
			rect = rahmen(rahmen(0).getIndex(Me.id)).rect
			If Not IsNothing(Me.kalenderBild) AndAlso Not Me.kalenderBild.Size.Equals(New Size(CInt(rect.Width * ModInit.anzeige.x_mm * ModInit.anzeige.Zoom), CInt(rect.Height * ModInit.anzeige.y_mm * ModInit.anzeige.Zoom))) Then Me.neuaufbau = True
			' While printing, the cache is also dropped, so the drawing below goes straight to the
			' printer Graphics instead of to a bitmap.
			If (ModInit.prg.drucken Or Me.neuaufbau = True) Then
				Me.neuaufbau = False
				If Not IsNothing(Me.kalenderBild) Then Me.kalenderBild.Dispose()
				Me.kalenderBild = Nothing
			End If

			If IsNothing(Me.kalenderBild) Then
				berechne()
				rect = rahmen(rahmen(0).getIndex(Me.id)).rect
				' On screen the bitmap's origin is the frame's corner, so the layout starts at
				' 0,0. For printing the frame keeps its page position.
				If ModInit.prg.drucken = False Then
					rect.X = 0
					rect.Y = 0
				End If
				rectKalender = rect
				iMont = monat

				' tage is the number of cells per month block. With montagStart, 37 cells are
				' enough for up to six leading blanks plus 31 days.
				Select Case typ
					Case ClassKalender.MyKalendertyp.Monat
						If Me.montagStart = True Then tage = 37 Else tage = 31
					Case ClassKalender.MyKalendertyp.Woche
						tage = 7
				End Select

				If Not ModInit.prg.drucken Then
					' Bitmap size is the frame size in millimetres times ModInit.anzeige.x_mm
					' (y_mm for height) times the zoom. The scale transform below uses the same zoom,
					' so millimetre coordinates fill the bitmap.
					kalenderBild = New Bitmap(CInt(rect.Width * ModInit.anzeige.x_mm * ModInit.anzeige.Zoom), CInt(rect.Height * ModInit.anzeige.y_mm * ModInit.anzeige.Zoom), System.Drawing.Imaging.PixelFormat.Format32bppArgb)
					graph = Graphics.FromImage(kalenderBild)
					graph.PageUnit = GraphicsUnit.Millimeter
					graph.ScaleTransform(ModInit.anzeige.Zoom(), ModInit.anzeige.Zoom())
				Else
					graph = p_gr
					If winkel > 0 Then
						x1 = rect.Width / 2
						y1 = rect.Height / 2
						x2 = x1 * Math.Cos(Math.PI * winkel / 180) + y1 * Math.Sin(Math.PI * winkel / 180)
						y2 = x1 * Math.Sin(Math.PI * (0 - winkel) / 180) + y1 * Math.Cos(Math.PI * (0 - winkel) / 180)
						differenzX = x1 - x2
						differenzY = y1 - y2
						graph.TranslateTransform(rect.X, rect.Y)
						graph.TranslateTransform(differenzX, differenzY)
						graph.RotateTransform(0 - winkel)
						rect.X = 0
						rect.Y = 0
					End If
				End If

				' Each part is wrapped in its own empty Try/Catch, so a missing frame id or a
				' failing paint skips only that part and the rest of the calendar is still drawn.
				Try
					With rahmen(rahmen(0).getIndex(IdRahmenHintergrund))
						If .sichtbar = True Then
							.x = rect.X
							.y = rect.Y
							.breite = rect.Width
							.höhe = rect.Height
							.paint(graph)
						End If
					End With
				Catch ex As Exception
				End Try
				Try
					'Title setzen
					With rahmen(rahmen(0).getIndex(IdRahmenTitel))
						If .sichtbar = True Then
							.x = rect.X
							.y = rect.Y
							.breite = rect.Width
							.höhe = rect.Height * (prozentRahmenTitel / 100)

							graph.SmoothingMode = Drawing2D.SmoothingMode.None
							.paint(graph)
							With rahmen(rahmen(0).getIndex(IdSchriftTitel))
								If .sichtbar = True Then
									.x = rect.X
									.y = rect.Y
									.breite = rect.Width
									.höhe = rect.Height * (prozentRahmenTitel / 100)
									' A text smaller than 100 percent is centred vertically in its
									' slot: a slot 10 high at 80 percent moves down 1 and becomes
									' 8 high.
									If prozentSchriftTitel <> 100 Then
										.y += (.höhe - .höhe * (prozentSchriftTitel / 100)) / 2
									End If
									.höhe = .höhe * (prozentSchriftTitel / 100)
									.x += Me.Textabstand
									.breite = .breite - 2 * Me.Textabstand
									graph.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
									schrift(schrift(0).getIndex(.id)).text = Me.titel
									.paint(graph)
								End If
							End With
							' Here .höhe is the title frame's height again, because the inner With
							' has ended, so the grid area starts below the title.
							rect.Y = rect.Y + .höhe
							rect.Height = rect.Height - .höhe
						End If
					End With
				Catch ex As Exception

				End Try
				'Bild setzen
				Try
					' The picture takes prozentRahmenBild percent of the remaining height and
					' loses prozentRandBild percent of that at the top and at the bottom. With 190
					' left, 60 percent gives 114 and leaves 76 for the grid; a 5 percent margin
					' trims 5.7 from each end, so the picture is 102.6 high.
					With rahmen(rahmen(0).getIndex(IdRahmenBild))
						If .sichtbar = True Then
							.x = rect.X
							.y = rect.Y
							.breite = rect.Width
							.höhe = rect.Height * (prozentRahmenBild / 100)
							rect.Y = rect.Y + .höhe
							rect.Height = rect.Height - .höhe

							.y += .höhe * (prozentRandBild / 100)
							.höhe -= .höhe * (prozentRandBild / 100) * 2
							graph.SmoothingMode = Drawing2D.SmoothingMode.Default
							formen(formen(0).getIndex(.id)).füllungBildmuster = 0
							If Me.typ = ClassKalender.MyKalendertyp.Woche Then
								'Kalenderblatt setzen
								iMont = monat
								' In week mode, if ISO week 1 begins after 1 January, index 1 is
								' the last week of the year before, so the week index is lowered
								' by one before its Monday is looked up. Example: week 1 of 2021
								' begins on 4 January, so index 5 shows ISO week 4. In 2015 week 1
								' begins on 29 December 2014, so index 5 shows week 5.
								If GetStartOfCalendarWeek(jahr, 1) > New Date(jahr, 1, 1) Then iMont -= 1
								If iMont > 0 Then
									monat = GetStartOfCalendarWeek(jahr, iMont).Month
								Else
									monat = 1
								End If
							End If
							' pictureMonat is indexed by month. In Woche mode, monat was set just
							' above to the month of the week's Monday, so the picture follows the
							' week being shown.
							formen(formen(0).getIndex(.id)).füllungBildmusterFile = pictureMonat(monat)

							If File.Exists(formen(formen(0).getIndex(.id)).füllungBildmusterFile) Then .paint(graph)
							monat = i1
							jahr = i2
						End If
					End With

				Catch ex As Exception

				End Try

				'Kalenderblatt setzen
				If Me.typ = ClassKalender.MyKalendertyp.Woche Then
					' Week mode starts the grid at the Monday of the chosen week, which may fall
					' in the year before. berechne runs again so that the weekday and holiday
					' tables match that year: week 1 of 2015 starts on 29 December 2014, so the
					' 2014 tables are loaded.
					iMont = monat
					If GetStartOfCalendarWeek(jahr, 1) > New Date(jahr, 1, 1) Then iMont -= 1

					Dim e As Date = GetStartOfCalendarWeek(jahr, iMont)
					tag = e.Day
					monat = e.Month
					jahr = e.Year
					berechne()
				End If
				' One pass per month block. Each block sets up its own header frames and grid area
				' before it walks its cells.
				Dim iy, ix As Integer
				For iy = 1 To AnzahlMonatY
					For ix = 1 To AnzahlMonatX
						If typ = MyKalendertyp.Woche Then
							Dim ddd As New Date(jahr, monat, tag)
							woche = GetCalendarWeek(ddd)
							iMont = woche.Week
						Else
							tag = 1
							' In Monat mode each block starts at day 1. With montagStart and a
							' first day that is not a Monday (Weekday 2), the counter starts at 0,
							' which marks the leading blank cells.
							If montagStart = True And Weekday(New Date(jahr, monat, 1)) <> 2 Then tag = 0
						End If
						'Monat
						With rahmen(rahmen(0).getIndex(IDRahmenMonat))
							If .sichtbar = True Then
								' Block position: the column index times the block width and the
								' row index times the block height. With a width of 120 and
								' AnzahlMonatX 3, the second column starts 40 to the right.
								.x = rect.X + (ix - 1) * rect.Width / AnzahlMonatX
								.y = rect.Y + (iy - 1) * rect.Height / AnzahlMonatY
								.breite = rect.Width / AnzahlMonatX
								If prozentRahmenMonat > 0 Then
									.höhe = (rect.Height / AnzahlMonatY) * (prozentRahmenMonat / 100)
								End If

								' The month frame's border is overlapped with the block to its
								' left, so adjacent headers share one line.
								If ausgleichRahmen = True And formen(formen(0).getIndex(.id)).rahmenSichtbar = True Then
									If ix > 1 Then
										.x = .x - formen(formen(0).getIndex(.id)).rahmenStärke
										.breite = .breite + formen(formen(0).getIndex(.id)).rahmenStärke
									End If
								End If
								graph.SmoothingMode = Drawing2D.SmoothingMode.None
								.paint(graph)
							End If
						End With

						'Schriftmonat
						With rahmen(rahmen(0).getIndex(IdSchriftMonat))
							If .sichtbar = True Then
								.x = rect.X + (ix - 1) * rect.Width / AnzahlMonatX
								.y = rect.Y + (iy - 1) * rect.Height / AnzahlMonatY
								.breite = rect.Width / AnzahlMonatX
								If prozentRahmenMonat > 0 Then
									.höhe = (rect.Height / AnzahlMonatY) * (prozentRahmenMonat / 100)
								End If
								If prozentSchriftMonat <> 100 Then
									.y += (.höhe - .höhe * (prozentSchriftMonat / 100)) / 2
								End If
								.höhe = .höhe * (prozentSchriftMonat / 100)
								' The header's Ausgleich shift is taken from the height after
								' scaling, unlike the date and weekday texts, which use the height
								' before scaling.
								.y += .höhe * (ProzentSchriftAusgleichMonat / 100)
								.x += Me.Textabstand
								.breite = .breite - 2 * Me.Textabstand
								' The month name comes from the resource key Monat1 to Monat12 for
								' the month this block shows.
								schrift(schrift(0).getIndex(IdSchriftMonat)).text = sprache.GetString("Monat" & monat)
								If Me.jahrNachMonat Then
									schrift(schrift(0).getIndex(IdSchriftMonat)).text = schrift(schrift(0).getIndex(IdSchriftMonat)).text & " " & jahr
								End If
								schrift(schrift(0).getIndex(IdSchriftMonat)).stretchHeight = True
								graph.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
								.paint(graph)
							End If
						End With

						'Kalender
						With rahmen(rahmen(0).getIndex(IdRahmenKalender))
							' The grid frame starts with the whole area's height. Only when a
							' month header is visible and prozentRahmenMonat is greater than 0 is
							' it moved below the header and cut to the rest of one block's height.
							' With a block 76 high and 9 percent, the grid moves down 6.84 and is
							' 69.16 high.
							.höhe = rect.Height
							.x = rect.X + (ix - 1) * rect.Width / AnzahlMonatX
							.y = rect.Y + (iy - 1) * rect.Height / AnzahlMonatY
							.breite = rect.Width / AnzahlMonatX
							rectKalender.X = .x
							rectKalender.Y = .y
							rectKalender.Height = .höhe
							rectKalender.Width = .breite
							If rahmen(rahmen(0).getIndex(Me.IDRahmenMonat)).sichtbar = True Or rahmen(rahmen(0).getIndex(Me.IdSchriftMonat)).sichtbar = True Then

								If prozentRahmenMonat > 0 Then
									.y += (rect.Height / AnzahlMonatY) * (prozentRahmenMonat / 100)
								End If
								If prozentRahmenMonat > 0 Then
									.höhe = (rect.Height / AnzahlMonatY) - (rect.Height / AnzahlMonatY) * (prozentRahmenMonat / 100)
								End If
							End If
							' The same margin, taken from the width, is removed on every side.
							' rectKalender then becomes the area the day cells divide among
							' themselves.
							If prozentRandKalender > 0 Then
								.x += rectKalender.Width * (prozentRandKalender / 200)
								.breite -= 2 * rectKalender.Width * (prozentRandKalender / 200)
								.y += rectKalender.Width * (prozentRandKalender / 200)
								.höhe -= 2 * rectKalender.Width * (prozentRandKalender / 200)
							End If
							rectKalender.X = .x
							rectKalender.Y = .y
							rectKalender.Height = .höhe
							rectKalender.Width = .breite
							graph.SmoothingMode = Drawing2D.SmoothingMode.None
							If .sichtbar = True Then .paint(graph)
						End With
						'Wochentag & Datum
						fw = 0
						' fw counts the cells drawn in this block. spalte and zeile give the
						' cell's grid position, and the loop ends when either of them reaches its
						' limit.
						spalte = 0
						zeile = 0
						Dim wochentagNummer As Integer = 2
						Dim datum As Date
						While spalte < Me.spalten And zeile < sf.rundeAuf(tage / Me.spalten)
							fw = fw + 1
							' Padding cells (day 0 or past the month's end) are treated as
							' Mondays, so they get the weekday frame style.
							If tag > 0 And tag <= DateTime.DaysInMonth(jahr, monat) Then
								datum = New Date(jahr, monat, tag)
								wochentagNummer = Weekday(datum)
							Else
								wochentagNummer = 2
							End If
							' A Sunday or any day with a holiday name gets the Sunday variants of
							' the frames and texts, and a Saturday gets the Saturday variants. All
							' other days use the Monday variants.
							If wochentagNummer = 1 Or feiertag(monat, tag) > "" Then
								rahmenWochentag = rahmen(rahmen(0).getIndex(Me.IdRahmenTagSonntag))
							ElseIf wochentagNummer = 7 Then
								rahmenWochentag = rahmen(rahmen(0).getIndex(Me.IdRahmenTagSamstag))
							Else
								rahmenWochentag = rahmen(rahmen(0).getIndex(Me.IdRahmenTagMontag))
							End If
							With rahmenWochentag
								.x = rectKalender.X
								.y = rectKalender.Y
								' Every cell has the same size: the grid width divided by spalten,
								' and the grid height divided by the row count.
								.breite = rectKalender.Width / spalten
								.höhe = rectKalender.Height / sf.rundeAuf(tage / spalten)

								.x = rectKalender.X + (spalte * rectKalender.Width / spalten)
								.y = rectKalender.Y + (zeile * rectKalender.Height / sf.rundeAuf(tage / spalten))

								' Cells overlap their left and top neighbours by one border
								' thickness, so shared borders are drawn once. The first column of
								' a later month block also moves left.
								If ausgleichRahmen = True And formen(formen(0).getIndex(.id)).rahmenSichtbar = True Then
									If spalte > 0 Or ix > 1 Then
										.x -= formen(formen(0).getIndex(.id)).rahmenStärke
										.breite += formen(formen(0).getIndex(.id)).rahmenStärke
									End If
									If zeile > 0 Then
										.y -= formen(formen(0).getIndex(.id)).rahmenStärke
										.höhe += formen(formen(0).getIndex(.id)).rahmenStärke
									End If
								End If
								' And binds tighter than Or, so this reads as (a real day) Or
								' alleKalenderRahmen. Padding cells are drawn only when
								' alleKalenderRahmen is True.
								If tag > 0 And tag <= tageImMonat(monat) Or alleKalenderRahmen = True Then

									graph.SmoothingMode = Drawing2D.SmoothingMode.None
									'wochentagHintergrund
									If rahmen(rahmen(0).getIndex(IdRahmenTagMontag)).sichtbar Then
										.paint(graph)
									End If
									'datum/termin
									Try
										r.X = .x
										r.Y = .y
										r.Width = .breite
										r.Height = .höhe
										If wochentagNummer = 1 Or feiertag(monat, tag) > "" Then
											rahmenDatum = rahmen(rahmen(0).getIndex(Me.IdRahmenDatumSonntag))
										ElseIf wochentagNummer = 7 Then
											rahmenDatum = rahmen(rahmen(0).getIndex(Me.IdRahmenDatumSamstag))
										Else
											rahmenDatum = rahmen(rahmen(0).getIndex(Me.IdRahmenDatumMontag))
										End If
										With rahmenDatum
											' The date area is either the top prozentRahmenDatum
											' percent of the cell or its left prozentRahmenDatum
											' percent. The appointment area below takes the rest.
											' With a cell 40 wide and 20 percent, the date strip
											' is 8 wide and the appointment area starts 8 to the
											' right.
											If terminUnterWochentag Then
												.x = r.X
												.y = r.Y
												.höhe = r.Height * (prozentRahmenDatum / 100)
												.breite = r.Width
											Else
												.x = r.X
												.y = r.Y
												.höhe = r.Height
												.breite = r.Width * (prozentRahmenDatum / 100)
											End If
											graph.SmoothingMode = Drawing2D.SmoothingMode.None
											If rahmen(rahmen(0).getIndex(Me.IdRahmenDatumMontag)).sichtbar = True Then
												.paint(graph)
											End If
										End With
									Catch ex As Exception

									End Try
									Try
										If wochentagNummer = 1 Or feiertag(monat, tag) > "" Then
											rahmenTermin = rahmen(rahmen(0).getIndex(IdRahmenTerminSonntag))
										ElseIf wochentagNummer = 7 Then
											rahmenTermin = rahmen(rahmen(0).getIndex(IdRahmenTerminSamstag))
										Else
											rahmenTermin = rahmen(rahmen(0).getIndex(IdRahmenTerminMontag))
										End If
										With rahmenTermin
											If terminUnterWochentag Then
												.y = r.Y + r.Height * (prozentRahmenDatum / 100)
												.höhe = r.Height * ((100 - prozentRahmenDatum) / 100)
												.breite = r.Width
												.x = r.X
												' The appointment area is moved back by the date
												' frame's border so that the two share the dividing
												' line.
												If formen(formen(0).getIndex(IdRahmenDatumMontag)).rahmenSichtbar Then
													.y -= formen(formen(0).getIndex(IdRahmenDatumMontag)).rahmenStärke
													.höhe += formen(formen(0).getIndex(IdRahmenDatumMontag)).rahmenStärke
												End If
											Else
												.y = r.Y
												.höhe = r.Height
												.breite = r.Width - r.Width * (prozentRahmenDatum / 100)
												.x = r.X + r.Width * (prozentRahmenDatum / 100)
												If formen(formen(0).getIndex(IdRahmenDatumMontag)).rahmenSichtbar Then
													.x -= formen(formen(0).getIndex(IdRahmenDatumMontag)).rahmenStärke
													.breite += formen(formen(0).getIndex(IdRahmenDatumMontag)).rahmenStärke
												End If
											End If
											graph.SmoothingMode = Drawing2D.SmoothingMode.None
											' The fill colour is saved because a coloured day
											' changes the shared appointment frame's fill. It is
											' restored after the paint, so the colour does not
											' carry over to the next cell or into the frame
											' settings.
											c = formen(formen(0).getIndex(.id)).füllungColor1
											' A day with a coloured appointment is painted in that
											' colour even if the appointment frame is hidden.
											' Other days and padding cells follow the Monday
											' appointment frame's visibility.
											If tag > 0 And tag <= tageImMonat(monat) Then
												Dim c2 As Color = terminFarbeHintergrund(monat, tag)
												'Termin handelt
												If c2.A <> 0 Then
													formen(formen(0).getIndex(.id)).füllungColor1 = terminFarbeHintergrund(monat, tag)
													.paint(graph)
												Else
													If rahmen(rahmen(0).getIndex(IdRahmenTerminMontag)).sichtbar = True Then
														.paint(graph)
													End If
												End If
											Else
												If rahmen(rahmen(0).getIndex(IdRahmenTerminMontag)).sichtbar = True Then
													.paint(graph)
												End If
											End If
											formen(formen(0).getIndex(.id)).füllungColor1 = c
										End With
									Catch ex As Exception

									End Try

									' Texts are drawn only for real days of the month. Padding
									' cells get backgrounds at most.
									If tag > 0 And tag <= tageImMonat(monat) Then

										Try
											If wochentagNummer = 1 Or feiertag(monat, tag) > "" Then
												schriftDatum = rahmen(rahmen(0).getIndex(Me.IdSchriftDatumSonntag))
											ElseIf wochentagNummer = 7 Then
												schriftDatum = rahmen(rahmen(0).getIndex(Me.IdSchriftDatumSamstag))
											Else
												schriftDatum = rahmen(rahmen(0).getIndex(Me.IdSchriftDatumMontag))
											End If
											With schriftDatum
												' Four geometries for the day number. In the default
												' case (both flags False) it is anchored to the
												' bottom left, ProzentRahmenHöheZahl percent high
												' and prozentRahmenDatum times
												' prozentRahmenWochentag percent wide. With the
												' defaults 20 and 50 and a cell 40 wide, the number
												' is 4 wide.
												If terminUnterWochentag Then
													If wochentagUnterZahl Then
														.x = r.X
														.höhe = r.Height * (prozentRahmenDatum / 100) * (prozentRahmenWochentag / 100)
														.breite = r.Width
														.y = r.Y
													Else
														.x = r.X
														.höhe = r.Height * (prozentRahmenDatum / 100) * (ProzentRahmenHöheZahl / 100)
														.breite = r.Width * (prozentRahmenWochentag / 100)
														.y = r.Y
													End If
												Else
													If wochentagUnterZahl Then
														.x = r.X
														.höhe = r.Height * (prozentRahmenWochentag / 100) * (ProzentRahmenHöheZahl / 100)
														.breite = r.Width * (prozentRahmenDatum / 100)
														.y = r.Y
													Else
														.x = r.X
														.höhe = r.Height * (ProzentRahmenHöheZahl / 100)
														.breite = r.Width * (prozentRahmenDatum / 100) * (prozentRahmenWochentag / 100)
														.y = r.Y + r.Height - r.Height * (ProzentRahmenHöheZahl / 100)
													End If
												End If
												' The text is centred when it is scaled, and the
												' Ausgleich shift uses the height before scaling:
												' with a height of 10 and
												' ProzentSchriftAusgleichZahl 10, the number moves
												' down 1.
												If prozentSchriftDatum <> 100 Then
													.y += (.höhe - .höhe * (prozentSchriftDatum / 100)) / 2
												End If
												.y += .höhe * (ProzentSchriftAusgleichZahl / 100)
												.höhe *= (prozentSchriftDatum / 100)
												.x += Me.Textabstand
												.breite = .breite - 2 * Me.Textabstand
												' The text is written into the schrift entry that
												' has the same id as this frame, which is how rahmen
												' and schrift are linked. Every cell overwrites it
												' just before painting.
												schrift(schrift(0).getIndex(CInt(.id))).text = CStr(tag)
												If punktNachZahl Then
													schrift(schrift(0).getIndex(CInt(.id))).text += "."
												End If
												If monatNachDatum Then
													schrift(schrift(0).getIndex(CInt(.id))).text += " " & sprache.GetString("Monat" & monat)
												End If
												graph.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
												If rahmen(rahmen(0).getIndex(IdSchriftDatumMontag)).sichtbar = True Then
													.paint(graph)
												End If
											End With
										Catch ex As Exception

										End Try
										Try
											If wochentagNummer = 1 Or feiertag(monat, tag) > "" Then
												schriftWochentag = rahmen(rahmen(0).getIndex(Me.IdSchriftWochentagSonntag))
											ElseIf wochentagNummer = 7 Then
												schriftWochentag = rahmen(rahmen(0).getIndex(Me.IdSchriftWochentagSamstag))
											Else
												schriftWochentag = rahmen(rahmen(0).getIndex(Me.IdSchriftWochentagMontag))
											End If
											With schriftWochentag
												' The weekday slot takes the space the day number
												' leaves free. In the default case it starts where
												' the number ends (4 in the example above) and runs
												' to the right edge of the cell, aligned to the
												' bottom.
												If terminUnterWochentag Then
													If wochentagUnterZahl Then
														.x = r.X
														.höhe = r.Height * (prozentRahmenDatum / 100) * ((100 - prozentRahmenWochentag) / 100)
														.breite = r.Width
														.y = r.Y + r.Height * (prozentRahmenDatum / 100) * (prozentRahmenWochentag / 100)
													Else
														.x = r.X + r.Width * (prozentRahmenWochentag / 100)
														.höhe = r.Height * (prozentRahmenDatum / 100) * (ProzentRahmenHöheWochentag / 100)
														.breite = r.Width - r.Width * (prozentRahmenWochentag / 100)
														.y = r.Y + r.Height * (prozentRahmenDatum / 100) - r.Height * (prozentRahmenDatum / 100) * (ProzentRahmenHöheWochentag / 100)
													End If
												Else
													If wochentagUnterZahl Then
														.x = r.X
														.höhe = r.Height * ((100 - prozentRahmenWochentag) / 100)
														.breite = r.Width * (prozentRahmenDatum / 100)
														.y = r.Y + r.Height * (prozentRahmenWochentag / 100)
													Else
														.x = r.X + r.Width * (prozentRahmenDatum / 100) * (prozentRahmenWochentag / 100)
														.höhe = r.Height * (ProzentRahmenHöheWochentag / 100)
														.breite = r.Width - r.Width * (prozentRahmenDatum / 100) * (prozentRahmenWochentag / 100)
														.y = r.Y + r.Height - r.Height * (ProzentRahmenHöheWochentag / 100)
													End If
												End If
												.x += Me.Textabstand
												.breite = .breite - 2 * Me.Textabstand
												If prozentSchriftWochentag <> 100 Then
													.y += (.höhe - .höhe * (prozentSchriftWochentag / 100)) / 2
												End If
												.y += .höhe * (ProzentSchriftAusgleichWochentag / 100)
												.höhe *= (prozentSchriftWochentag / 100)
												' The weekday name comes from the table that
												' berechne filled, already shortened to
												' wochentagTextlänge.
												schrift(schrift(0).getIndex(CInt(.id))).text = wochentag(monat, tag)
												graph.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

												If rahmen(rahmen(0).getIndex(IdSchriftWochentagMontag)).sichtbar = True Then
													.paint(graph)
												End If
											End With
										Catch ex As Exception

										End Try

										Try
											' The ISO week number is drawn only in Monday cells,
											' in the same area as the appointment text.
											If wochentagNummer = 2 Then
												With rahmen(rahmen(0).getIndex(IdSchriftWoche))
													If .sichtbar = True Then
														If terminUnterWochentag Then
															.x = r.X
															.höhe = r.Height - r.Height * (prozentRahmenDatum / 100)
															.breite = r.Width
															.y = r.Y + r.Height * (prozentRahmenDatum / 100)
														Else
															.höhe = r.Height
															.breite = r.Width - r.Width * (prozentRahmenDatum / 100)
															.x = r.X + r.Width - .breite
															.y = r.Y
														End If
														.x = .x + Me.Textabstand
														.breite = .breite - 2 * Me.Textabstand
														.y += .höhe * (prozentSchriftAusgleichWoche / 100)
														.höhe = .höhe * (prozentSchriftWoche / 100)
														' With several appointment lines the text gets a
														' fixed height per line through setStretchHeight
														' instead of being stretched to fill the area. A
														' height of 12 and three lines gives 4 per line.
														If terminZeilen > 1 Then
															schrift(schrift(0).getIndex(.id)).stretchHeight = False
															schrift(schrift(0).getIndex(.id)).setStretchHeight(graph, .höhe / terminZeilen)
														Else
															schrift(schrift(0).getIndex(.id)).stretchHeight = True
														End If

														schrift(schrift(0).getIndex(.id)).text = GetCalendarWeek(New Date(jahr, monat, tag)).Week

														graph.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
														.paint(graph)
													End If
												End With
											End If
										Catch ex As Exception

										End Try

										'feiertagname
										Try
											If feiertag(monat, tag) > "" Then
												' The holiday name is hidden only when
												' terminOderFeiertag is on and the day has an
												' appointment. Otherwise it is drawn, and an
												' appointment drawn later appears on top of it.
												If Not terminOderFeiertag Or termin(monat, tag) = "" Then
													With rahmen(rahmen(0).getIndex(IdSchriftFeiertag))
														If .sichtbar = True Then
															If terminUnterWochentag Then
																.x = r.X
																.höhe = r.Height - r.Height * (prozentRahmenDatum / 100)
																.breite = r.Width
																.y = r.Y + r.Height * (prozentRahmenDatum / 100)
															Else
																.höhe = r.Height
																.breite = r.Width - r.Width * (prozentRahmenDatum / 100)
																.x = r.X + r.Width - .breite
																.y = r.Y
															End If
															If prozentSchriftFeiertag <> 100 Then
																.y += (.höhe - .höhe * (prozentSchriftFeiertag / 100)) / 2
															End If
															.höhe *= (prozentSchriftFeiertag / 100)
															.y += .höhe * (ProzentSchriftAusgleichFeiertag / 100)
															.x += Me.Textabstand
															.breite = .breite - 2 * Me.Textabstand
															schrift(schrift(0).getIndex(.id)).stretchHeight = True
															schrift(schrift(0).getIndex(.id)).text = feiertag(monat, tag)
															graph.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
															.paint(graph)
														End If
													End With
												End If
											End If
										Catch ex As Exception

										End Try

										'terminname
										Try
											' Appointment text goes into the appointment area,
											' drawn after the holiday name so that it lies on top
											' when both appear.
											If termin(monat, tag) > "" Then
												With rahmen(rahmen(0).getIndex(Me.IdSchriftTermin))
													If .sichtbar = True Then
														If terminUnterWochentag Then
															.x = r.X
															.höhe = r.Height * ((100 - prozentRahmenDatum) / 100)
															.breite = r.Width
															.y = r.Y + r.Height * (prozentRahmenDatum / 100)
														Else
															.höhe = r.Height
															.breite = r.Width - r.Width * (prozentRahmenDatum / 100)
															.x = r.X + r.Width - .breite
															.y = r.Y
														End If
														If ProzentSchriftTermin <> 100 Then
															.y += (.höhe - .höhe * (ProzentSchriftTermin / 100)) / 2
														End If
														.höhe *= (ProzentSchriftTermin / 100)
														.y += .höhe * (ProzentSchriftAusgleichTermin / 100)
														.x += Me.Textabstand
														.breite = .breite - 2 * Me.Textabstand
														If terminZeilen > 1 Then
															schrift(schrift(0).getIndex(.id)).stretchHeight = False
															schrift(schrift(0).getIndex(.id)).setStretchHeight(graph, .höhe / terminZeilen)
														Else
															schrift(schrift(0).getIndex(.id)).stretchHeight = True
														End If
														schrift(schrift(0).getIndex(.id)).text = termin(monat, tag)
														graph.SmoothingMode = Drawing2D.SmoothingMode.HighQuality
														.paint(graph)
													End If
												End With
											End If
										Catch ex As Exception

										End Try
									End If
								End If
								' Moves to the next cell: by row when filling top to bottom,
								' otherwise by column. Wrapping past the last row or column starts
								' the next column or row.
								If obenNachUnten = True Then
									zeile = zeile + 1
									If zeile = sf.rundeAuf(tage / Me.spalten) Then
										zeile = 0
										spalte = spalte + 1
									End If
								Else
									spalte = spalte + 1
									If spalte = Me.spalten Then
										spalte = 0
										zeile = zeile + 1
									End If
								End If
								' Filling the leading blanks: after cell fw (a Monday is cell 1)
								' the next cell's weekday in Sunday-first numbering is fw+2, with
								' 8 wrapping to 1. For a month that starts on a Thursday (5), the
								' check matches after cell 3, so cell 4 shows day 1.
								If tag = 0 And Me.montagStart = True Then
									startTag = fw + 2	 ' Montag 
									If startTag > 7 Then startTag = 1
									If Weekday(New Date(jahr, monat, 1)) = startTag Then tag = 1
								Else
									' In Woche mode the days run on across the end of a month, and
									' across the end of a year, where berechne reloads the tables.
									' A week starting on 30 December goes 30, 31, then 1 January
									' of the next year.
									If tag >= 0 Then tag = tag + 1
									If typ = MyKalendertyp.Woche Then
										If tag > DateTime.DaysInMonth(jahr, monat) Then
											tag = 1
											monat = monat + 1
											If monat > 12 Then
												jahr += 1
												monat = 1
												berechne()
											End If
										End If

									End If

								End If
							End With
						End While
						' Each Monat block moves on one month, and after December the year goes up
						' and the tables are recalculated.
						If typ = MyKalendertyp.Monat Then
							monat = monat + 1
							If monat > 12 Then
								monat = 1
								jahr += 1
								berechne()
							End If
						End If
					Next
				Next
				graph.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

				' Puts back the shared month and year that were changed while walking the blocks
				' and days, so the next paint starts from the same point.
				monat = i1
				jahr = i2
				' Undoes the print rotation and translations in reverse order, so the caller's
				' Graphics is left unchanged for whatever it draws next.
				If winkel > 0 And ModInit.prg.drucken Then
					graph.RotateTransform(winkel)
					graph.TranslateTransform(0 - rahmen(rahmen(0).getIndex(id)).rect.X, 0 - rahmen(rahmen(0).getIndex(id)).rect.Y)
					graph.TranslateTransform(0 - differenzX, 0 - differenzY)
				End If
				' Only the Graphics made from the bitmap is disposed. p_gr belongs to the caller.
				If Not ModInit.prg.drucken Then graph.Dispose()

			End If

			' On screen the cached bitmap is copied into the frame's rectangle, rotated about its
			' centre with the same shift as in print mode, and the transforms are then undone.
			If Not ModInit.prg.drucken Then
				rect = rahmen(rahmen(0).getIndex(Me.id)).rect
				If winkel > 0 Then
					x1 = rect.Width / 2
					y1 = rect.Height / 2
					x2 = x1 * Math.Cos(Math.PI * winkel / 180) + y1 * Math.Sin(Math.PI * winkel / 180)
					y2 = x1 * Math.Sin(Math.PI * (0 - winkel) / 180) + y1 * Math.Cos(Math.PI * (0 - winkel) / 180)
					differenzX = x1 - x2
					differenzY = y1 - y2
					p_gr.TranslateTransform(rect.X, rect.Y)
					p_gr.TranslateTransform(differenzX, differenzY)
					p_gr.RotateTransform(0 - winkel)
					rect.X = 0
					rect.Y = 0
				End If
				' DrawImage stretches the bitmap to rect, which is in the page units of p_gr, so a
				' bitmap made at another zoom still fills the frame until the size check rebuilds
				' it.
				p_gr.DrawImage(Me.kalenderBild, rect)
				If winkel > 0 Then
					p_gr.RotateTransform(winkel)
					p_gr.TranslateTransform(0 - rahmen(rahmen(0).getIndex(id)).rect.X, 0 - rahmen(rahmen(0).getIndex(id)).rect.Y)
					p_gr.TranslateTransform(0 - differenzX, 0 - differenzY)
				End If
			End If
		Catch ex As Exception
			sf.fehlerLog("KalenderPaint - " & ex.Message)
		End Try
		' The flag is cleared on every exit, including after a logged exception, so a paint that
		' fails is not retried until another change sets neuaufbau again.
		Me.neuaufbau = False
	End Function

	''' <summary>
	''' Fills the appointment list with one row per day of the leap year 2000, so 29 February is
	''' always listed. It records each row's date in datesJahr and resets the editing controls to an
	''' empty, disabled state.
	''' </summary>
	Public Sub terminrefreshListbox()
		formmain.ListBoxTerminDatum.Items.Clear()
		Dim i1 As Integer
		Dim tageImMonat As Integer
		Dim text As String

		For i1 = 1 To 12
			tageImMonat = DateTime.DaysInMonth(2000, i1)
			If i1 = 2 Then tageImMonat = 29
			Dim ii As Integer
			For ii = 1 To tageImMonat
				text = termin(i1, ii)
				' Only the first line of a multi-line appointment is shown in the list row.
				If InStr(text, vbCr) > 0 Then text = Left(text, InStr(text, vbCr) - 1)
				formmain.ListBoxTerminDatum.Items.Add(ii & "." & i1 & vbTab & text)
				' The row's position in the list box is the index into datesJahr, so the two stay
				' aligned only while rows are added in this order after Clear.
				datesJahr(formmain.ListBoxTerminDatum.Items.Count - 1) = New Date(2000, i1, ii)
			Next
		Next
		' No row is selected after the refresh, so the text, colour check box and colour box are
		' disabled and cleared until a row is chosen.
		formmain.TextBoxTerminText.Enabled = False
		formmain.CheckBoxTerminfarbe.Enabled = False
		formmain.PictureBoxTerminfarbe.Enabled = False
		formmain.TextBoxTerminText.Text = ""
		formmain.CheckBoxTerminfarbe.Checked = False
		formmain.PictureBoxTerminfarbe.BackColor = Color.Transparent
	End Sub


	''' <summary>
	''' Marks entries 1 to count for a rebuild. Index 0 is skipped, and empty slots are ignored. The
	''' shared setters call this through kalender(0), so one call refreshes every calendar.
	''' </summary>
	Public Sub imageNeuzeichnen()
		If Me.count > 0 Then
			Dim i1 As Integer
			For i1 = 1 To Me.count
				If Not IsNothing(kalender(i1)) Then
					kalender(i1).neuaufbau = True
				End If
			Next
		End If
	End Sub
#End Region

End Class

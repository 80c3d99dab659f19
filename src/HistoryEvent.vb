' Holds one city-history entry, made of an event type, a year and a month, and converts it to and
' from a 6-byte little-endian record. The property setters reject types, years and months outside
' the allowed sets. The constructor, FromBytes and Clone write the fields directly and skip those
' checks. ToBytes is the inverse of FromBytes, and the = operator compares entries by value.
Imports System.ComponentModel
Imports SCURK.Components
Public Class HistoryEvent
    Private _EventType As HistoryEventType
    <Browsable(True), Category("General")> _
    Public Property EventType As HistoryEventType
        Get
            Return _EventType
        End Get
        Set(value As HistoryEventType)
            ' Only the members listed below set the flag. Any other value throws before the field
            ' is touched, so the old type is kept.
            Dim flag As Boolean = False
            Select Case value
                Case HistoryEventType.Empty, HistoryEventType.NewMayor
                    flag = True
                Case HistoryEventType.TownReached, HistoryEventType.CityReached
                    flag = True
                Case HistoryEventType.CapitalReached, HistoryEventType.MetropolisReached, HistoryEventType.MegalopolisReached
                    flag = True
                Case HistoryEventType.BowserAttacked
                    flag = True
                Case HistoryEventType.NuclearMeltdownOccurred
                    flag = True
                Case HistoryEventType.TornadoOccurred, HistoryEventType.FireOccurred, HistoryEventType.FloodingOccurred, HistoryEventType.EarthquakeOccurred
                    flag = True
                Case HistoryEventType.ShipwreckOccurred
                    flag = True
                Case HistoryEventType.Population600kReached
                    flag = True
                Case HistoryEventType.UFOsAttacked
                    flag = True
                Case HistoryEventType.PlaneCrashed
                    flag = True
            End Select
            If flag = False Then _
            Throw New ArgumentOutOfRangeException("EventType", "Value must be Empty (-1), NewMayor (1), TownReached (2), CityReached (3), CapitalReached (4), MetropolisReached (5), MegalopolisReached (6), BowserAttacked (7), NuclearMeltdownOccurred (8), TornadoOccurred (10), FireOccurred (11), FloodingOccurred (12), EarthquakeOccurred (14), ShipwreckOccurred (16), Population600kReached (19), UFOsAttacked (20), or PlaneCrashed (777).")
            _EventType = value
        End Set
    End Property

    Private _EventYear As UInt16
    <Browsable(True), Category("General")> _
    Public Property EventYear As UInt16
        Get
            Return _EventYear
        End Get
        Set(value As UInt16)
            ' The type is unsigned, so only the upper bound needs checking.
            If value > 9999 Then _
            Throw New ArgumentOutOfRangeException("EventYear", "Value must be from 0 to 9999.")
            _EventYear = value
        End Set
    End Property

    Private _EventMonth As Month
    <Browsable(True), Category("General")> _
    Public Property EventMonth As Month
        Get
            Return _EventMonth
        End Get
        Set(value As Month)
            If value > 12 Then _
            Throw New ArgumentOutOfRangeException("EventMonth", "Value must be from January (1) to December (12).")
            ' Empty is allowed only while EventYear is 0, so the result depends on the order of
            ' assignment. To blank an entry, set the year to 0 before setting the month to Empty.
            If value = Month.Empty And EventYear <> 0 Then _
            Throw New ArgumentOutOfRangeException("EventMonth", "Value must be from January (1) to December (12).")
            _EventMonth = value
        End Set
    End Property

    ''' <summary>
    ''' Assigns the fields without the property checks, so any values can be stored this way.
    ''' </summary>
    Public Sub New(ByVal typ As HistoryEventType, ByVal yr As UInt16, ByVal mth As Month)
        _EventType = typ
        _EventYear = yr
        _EventMonth = mth
    End Sub

    ''' <summary>
    ''' Needs at least 6 bytes, or indexing throws. Bytes 0–1 are the type as a signed value, so FF
    ''' FF gives -1. Year and month are low byte first: D0 07 gives 7×256 + 208 = 2000.
    ''' </summary>
    Public Shared Function FromBytes(ByVal bytes As Byte()) As HistoryEvent
        Dim typBytes(1) As Byte
        typBytes(0) = bytes(0)
        typBytes(1) = bytes(1)
        Dim typVal As Int16 = BitConverter.ToInt16(typBytes, 0)
        Dim yrVal As UInt16 = (bytes(3) * 256) + bytes(2)
        Dim mthVal As UInt16 = (bytes(5) * 256) + bytes(4)
        Return New HistoryEvent(typVal, yrVal, mthVal)
    End Function

    Public Shared Function Empty() As HistoryEvent
        ' Year 0 is the only year for which the month setter also accepts Empty.
        Return New HistoryEvent(HistoryEventType.Empty, 0, Month.Empty)
    End Function

    Public Function Clone() As HistoryEvent
        Return New HistoryEvent(EventType, EventYear, EventMonth)
    End Function

    Public Function ToBytes() As Byte()
        ' The type is written as its 16-bit pattern, the signed value FromBytes reads back: Empty
        ' (-1) becomes FF FF.
        Dim typVal As Int32 = CShort(EventType) And &HFFFF
        Dim yrVal As Int32 = EventYear
        Dim mthVal As Int32 = EventMonth

        Dim bytes(5) As Byte

        ' Each value is split low byte first, mirroring FromBytes. For example, year 1991 gives
        ' 1991 Mod 256 = 199 and 1991 \ 256 = 7.
        bytes(0) = typVal Mod 256
        bytes(1) = typVal \ 256

        bytes(2) = yrVal Mod 256
        bytes(3) = yrVal \ 256

        bytes(4) = mthVal Mod 256
        bytes(5) = mthVal \ 256

        Return bytes
    End Function

    ''' <summary>
    ''' Compares by value, so two separate instances with the same type, year and month are equal.
    ''' The non-short-circuit And evaluates all three comparisons.
    ''' </summary>
    Public Shared Operator =(ByVal obj1 As HistoryEvent, ByVal obj2 As HistoryEvent) As Boolean
        Return obj1.EventType = obj2.EventType And _
            obj1.EventYear = obj2.EventYear And _
            obj1.EventMonth = obj2.EventMonth
    End Operator

    Public Shared Operator <>(ByVal obj1 As HistoryEvent, ByVal obj2 As HistoryEvent) As Boolean
        Return Not obj1 = obj2
    End Operator
End Class

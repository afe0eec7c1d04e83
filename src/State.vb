' Holds the facts for one state as a serializable record. It has plain text properties, numeric
' and date properties whose setters throw ArgumentException for out-of-range values, and indexed
' read-only access to area codes and national forests. Area codes grow one at a time through
' AddAreaCode, which AddAreaCodes calls for each element, and the default property reads them back
' by position. The four-argument constructor puts name, abbreviation, capital and population
' straight into the fields, so every other value keeps its type's default until its setter runs.
Option Strict On
Option Explicit On

''' <summary>
''' Marking the class serializable lets runtime serialization write all the private fields below,
''' including both arrays.
''' </summary>
<Serializable> _
Public Class State

    'Constructors

    Public Sub New(ByVal name As String, _
                    ByVal abbreviation As String, _
                    ByVal capital As String, _
                    ByVal population As Long)

        ' The fields are set directly, so the Population setter's range check does not run here,
        ' and a population of 0 or below is stored as given.
        m_name = name
        m_abbreviation = abbreviation
        m_capital = capital
        m_population = population

    End Sub

    ''' <summary>
    ''' Leaves every field at its default: strings and arrays are Nothing, numbers are 0, and
    ''' EnteredUnion is Date.MinValue.
    ''' </summary>
    Public Sub New()

    End Sub


    'Properties

    Public Property Name() As String

        Get
            Return m_name
        End Get

        Set(ByVal value As String)
            m_name = value
        End Set

    End Property

    Public Property Abbreviation() As String

        Get
            Return m_abbreviation
        End Get

        Set(ByVal value As String)
            m_abbreviation = value
        End Set

    End Property

    Public Property Population() As Long

        Get
            Return m_population
        End Get

        Set(ByVal value As Long)

            ' Accepts only values strictly above 0 and below Long.MaxValue; for example 0, -5 or
            ' Long.MaxValue each throw and leave the old value in place.
            If value > 0 And value < Long.MaxValue Then
                m_population = value
            Else
                Throw New ArgumentException("Number must be between 0" & Long.MaxValue)
            End If

        End Set


    End Property

    Public Property StateFlower() As String

        Get
            Return m_stateFlower
        End Get

        Set(ByVal value As String)
            m_stateFlower = value
        End Set

    End Property

    Public Property StateFlag() As String

        Get
            Return m_stateFlag
        End Get

        Set(ByVal value As String)
            m_stateFlag = value
        End Set

    End Property

    Public Property StateSong() As String

        Get
            Return m_stateSong
        End Get

        Set(ByVal value As String)
            m_stateSong = value
        End Set

    End Property

    Public Property StateBird() As String

        Get
            Return m_stateBird
        End Get

        Set(ByVal value As String)
            m_stateBird = value
        End Set

    End Property

    Public Property StateNickname() As String

        Get
            Return m_stateNickname
        End Get

        Set(ByVal value As String)
            m_stateNickname = value
        End Set

    End Property

    Public Property Capital() As String

        Get
            Return m_capital
        End Get

        Set(ByVal value As String)
            m_capital = value
        End Set

    End Property

    Public Property EnteredUnion() As DateTime

        Get
            Return m_dateOfUnion
        End Get

        Set(ByVal value As DateTime)

            ' No DateTime lies below Date.MinValue, so every value except Date.MaxValue is stored,
            ' and Date.MaxValue throws.
            If value >= Date.MinValue And value < Date.MaxValue Then
                m_dateOfUnion = value
            Else
                Throw New ArgumentException("Date must be between " & Date.MinValue & " " & Date.MaxValue)
            End If

        End Set

    End Property

    'Read only property

    Default ReadOnly Property AreaCodes(ByVal index As Integer) As Integer

        Get
            ' As the default property, state(i) returns the i-th code added through AddAreaCode,
            ' counting from 0; m_areaCodes stays Nothing until the first add, and an index past
            ' the last code throws.
            Return m_areaCodes(index)
        End Get

    End Property

    Public Property AreaSquareMiles() As Long

        Get
            Return m_areaSqMiles
        End Get

        Set(ByVal value As Long)

            ' Uses the same strict bounds as Population: the value must be greater than 0 and less
            ' than Long.MaxValue, so an area of 0 throws here.
            If value > 0 And value < Long.MaxValue Then
                m_areaSqMiles = value
            Else
                Throw New ArgumentException("Number must be between 0" & Long.MaxValue)
            End If

        End Set

    End Property

    Public Property WaterSquareMiles() As Long

        Get
            Return m_waterSqMiles
        End Get

        Set(ByVal value As Long)

            ' The same strict bounds apply, so 0 water square miles throws and m_waterSqMiles
            ' keeps its previous value.
            If value > 0 And value < Long.MaxValue Then
                m_waterSqMiles = value
            Else
                Throw New ArgumentException("Number must be between 0" & Long.MaxValue)
            End If

        End Set

    End Property

    Public Property LandSquareMiles() As Long

        Get
            Return m_landSqMiles
        End Get

        Set(ByVal value As Long)
            If value > 0 And value < Long.MaxValue Then
                m_landSqMiles = value
            Else
                Throw New ArgumentException("Number must be between 0" & Long.MaxValue)
            End If
        End Set

    End Property

    Public Property NumberOfCounties() As Integer

        Get
            Return m_numberOfCounties
        End Get

        Set(ByVal value As Integer)

            ' The county count must lie strictly between 0 and Integer.MaxValue.
            If value > 0 And value < Integer.MaxValue Then
                m_numberOfCounties = value
            Else
                Throw New ArgumentException("Number must be between 0" & Integer.MaxValue)
            End If

        End Set

    End Property

    Public Property LargestCity() As String

        Get
            Return m_largestCity
        End Get

        Set(ByVal value As String)
            m_largestCity = value
        End Set

    End Property

    Public Property Motto() As String

        Get
            Return m_motto
        End Get

        Set(ByVal value As String)
            m_motto = value
        End Set

    End Property

    ReadOnly Property NationalForests(ByVal index As Integer) As String

        Get
            ' The index counts from 0 into m_nationalForests, with no bounds check beyond the
            ' array's own.
            Return m_nationalForests(index)
        End Get

    End Property

    Public Property StateTree() As String

        Get
            Return m_stateTree
        End Get

        Set(ByVal value As String)
            m_stateTree = value
        End Set

    End Property

    Public Sub AddAreaCodes(ByVal areaCodes() As Integer)

        ' Codes are appended in array order, with one reallocation each; an empty array adds
        ' nothing.
        For Each areaCode As Integer In areaCodes
            AddAreaCode(areaCode)
        Next

    End Sub

    Public Sub AddAreaCode(ByVal areaCode As Integer)

        ' An array that is still Nothing counts as 0 codes. For example, with 2 codes stored,
        ' count is 2, ReDim Preserve m_areaCodes(2) makes the upper bound 2 (length 3) and keeps
        ' the first two, and the new code goes at index 2. Duplicates are not checked.
        Dim count As Integer = If(m_areaCodes Is Nothing, 0, m_areaCodes.Length)
        ReDim Preserve m_areaCodes(count)
        m_areaCodes(count) = areaCode

    End Sub
    'Fields

    Private m_name As String
    Private m_abbreviation As String
    Private m_population As Long
    Private m_stateFlower, m_stateFlag, m_stateSong, m_stateBird As String
    Private m_stateNickname, m_capital As String
    Private m_dateOfUnion As DateTime
    ''' <summary>
    ''' Grows by one slot on each AddAreaCode call and is Nothing until the first one.
    ''' </summary>
    Private m_areaCodes() As Integer
    Private m_areaSqMiles, m_waterSqMiles, m_landSqMiles As Long
    Private m_numberOfCounties As Integer
    Private m_largestCity, m_motto As String
    Private m_nationalForests() As String
    Private m_stateTree As String

End Class

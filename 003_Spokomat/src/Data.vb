Imports System.Globalization
Imports System.IO

''' <summary>
''' The rim, hub and spoke records and the two INI data files in the program's folder. Each model
''' is one "name=value;value;…" line in the section of its type, numbers with a point as decimal
''' mark: [Rim 622], [Hub HR], [Spokes]. Rims: Weight;ERD;ERDadd;Rimheight;Comment. Hubs:
''' PCDleft;PCDright;WL;WR;OLD;HoleL;HoleR;Weight;Straightpull;LaceLeft;LaceRight;StraightCorrL;
''' StraightCorrR;Comment (LaceLeft/LaceRight 99: none). Spokes: emod;Thickends;headlength;
''' endlength;headsquare;endsquare;midsquare;middlewith;middlethick;weight;vendortension;bladed.
''' </summary>
Public Module Data

    ''' <summary>
    ''' One spoke model as ParseSpoke fills it from a [Spokes] line. Thickends and bladed are read
    ''' as numbers, and any value other than 0 makes them True. The all-zero default is the blank
    ''' that Spokes returns for an unknown name.
    ''' </summary>
    Public Structure structSpoke
        Public emod As Double
        Public Thickends As Boolean
        Public headlength As Double
        Public endlength As Double
        Public headsquare As Double
        Public endsquare As Double
        Public midsquare As Double
        Public middlewith As Double
        Public middlethick As Double
        Public weight As Double
        Public vendortension As Double
        Public bladed As Boolean
    End Structure

    Public Structure structRim
        Public Weight As Double
        Public ERD As Double
        Public ERDadd As Double
        Public Comment As String
        Public Rimheight As Double
    End Structure

    ''' <summary>
    ''' One hub model as ParseHub fills it, where field k of the line goes to the k-th name in the
    ''' summary list. LaceLeft and LaceRight hold a cross count, with 99 standing for none, as both
    ''' hub blanks carry it.
    ''' </summary>
    Public Structure structHub
        Public PCDleft As Double
        Public PCDright As Double
        Public WL As Double
        Public WR As Double
        Public OLD As Double
        Public HoleL As Double
        Public HoleR As Double
        Public Weight As Double
        Public Comment As String
        Public Straightpull As Boolean
        Public LaceLeft As Double
        Public LaceRight As Double
        Public StraightCorrL As Double
        Public StraightCorrR As Double
    End Structure

    ''' <summary>Records by model name; a name that is not there gives the blank record.</summary>
    Public Class Lookup(Of T)
        Inherits Dictionary(Of String, T)
        ''' <summary>
        ''' The getter returns this for every unknown name. T is a structure in each table here, so
        ''' each caller gets its own copy, and changing it leaves the blank as it was.
        ''' </summary>
        Private ReadOnly blank As T

        Public Sub New(ByVal blank As T)
            Me.blank = blank
        End Sub

        ''' <summary>
        ''' This indexer is Shadows, not Overrides, so the fallback only works through a Lookup
        ''' reference. Through a Dictionary(Of String, T) reference, the base indexer still throws
        ''' KeyNotFoundException for an unknown name.
        ''' </summary>
        Default Public Shadows Property Item(ByVal name As String) As T
            Get
                ' The Nothing test comes first because ContainsKey throws ArgumentNullException on
                ' Nothing, so a Nothing name also yields the blank. Keys use the default
                ' case-sensitive comparer, so "HR" and "hr" are two models.
                If name IsNot Nothing AndAlso ContainsKey(name) Then Return MyBase.Item(name)
                Return blank
            End Get
            Set(ByVal value As T)
                MyBase.Item(name) = value
            End Set
        End Property
    End Class

    Public Spokes As New Lookup(Of structSpoke)(New structSpoke)
    Public Rims As New Lookup(Of structRim)(New structRim With {.Comment = ""})
    Public RimsCustom As New Lookup(Of structRim)(New structRim With {.Comment = ""})
    Public Hubs As New Lookup(Of structHub)(New structHub With {.Comment = "", .LaceLeft = 99, .LaceRight = 99})
    Public HubsCustom As New Lookup(Of structHub)(New structHub With {.Comment = "", .LaceLeft = 99, .LaceRight = 99})

    Public ReadOnly IniFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "spokomat.ini")
    Public ReadOnly IniFileCustom As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "spokomat_custom.ini")

    ''' <summary>The current culture's decimal separator, for numbers written as text.</summary>
    Public ReadOnly Property Separator As String
        Get
            ' This follows the user's culture. Number below always parses INI text with the
            ' invariant culture and its point, so the two differ wherever the culture uses a
            ' comma.
            Return CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        End Get
    End Property

    ''' <summary>The section names of an INI file, in file order; none when the file is missing.</summary>
    Public Function IniSections(ByVal file As String) As List(Of String)
        Dim sections As New List(Of String)
        If Not System.IO.File.Exists(file) Then Return sections
        For Each line In System.IO.File.ReadAllLines(file)
            line = line.Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then sections.Add(line.Substring(1, line.Length - 2))
        Next
        Return sections
    End Function

    ''' <summary>The name=value lines of one section, in file order; ";" comments are skipped.</summary>
    Public Function IniSection(ByVal file As String, ByVal section As String) As List(Of KeyValuePair(Of String, String))
        Dim entries As New List(Of KeyValuePair(Of String, String))
        If Not System.IO.File.Exists(file) Then Return entries
        Dim inside = False
        For Each line In System.IO.File.ReadAllLines(file)
            line = line.Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                ' Each header resets the state, and the name must match exactly, case included.
                ' When a section occurs twice, the lines of both blocks are collected, in file
                ' order.
                inside = line.Substring(1, line.Length - 2) = section
            ElseIf inside AndAlso line.Contains("=") AndAlso Not line.StartsWith(";") Then
                Dim i = line.IndexOf("="c)
                ' The split is at the first "=", so a value may hold further "=" signs. "  Foo =
                ' 1;2 " gives the pair ("Foo", "1;2"), and repeated names stay as separate pairs.
                entries.Add(New KeyValuePair(Of String, String)(line.Substring(0, i).Trim(), line.Substring(i + 1).Trim()))
            End If
        Next
        Return entries
    End Function

    Private Function Number(ByVal fields As String(), ByVal i As Integer) As Double
        Dim value As Double
        ' A missing field or non-numeric text gives 0, since TryParse leaves value at 0 on
        ' failure. NumberStyles.Float takes sign, point and exponent but no group separator, so
        ' "12.5" gives 12.5 and "12,5" gives 0.
        If i < fields.Length Then Double.TryParse(fields(i), NumberStyles.Float, CultureInfo.InvariantCulture, value)
        Return value
    End Function

    Private Function Text(ByVal fields As String(), ByVal i As Integer) As String
        Return If(i < fields.Length, fields(i).Trim(), "")
    End Function

    Public Function ParseRim(ByVal value As String) As structRim
        Dim f = value.Split(";"c)
        ' Splitting on every ";" ends the comment at its first semicolon. "450;602;0;25;deep;rim"
        ' gives Comment "deep", and the rest is dropped.
        Return New structRim With {.Weight = Number(f, 0), .ERD = Number(f, 1), .ERDadd = Number(f, 2), .Rimheight = Number(f, 3), .Comment = Text(f, 4)}
    End Function

    Public Function ParseHub(ByVal value As String) As structHub
        Dim f = value.Split(";"c)
        ' Straightpull is any non-zero number, so "1" and "0.5" both give True. Missing trailing
        ' fields read as 0, so a line without the cross fields gets 0 there, not the blank's 99.
        Return New structHub With {.PCDleft = Number(f, 0), .PCDright = Number(f, 1), .WL = Number(f, 2), .WR = Number(f, 3), .OLD = Number(f, 4),
            .HoleL = Number(f, 5), .HoleR = Number(f, 6), .Weight = Number(f, 7), .Straightpull = Number(f, 8) <> 0,
            .LaceLeft = Number(f, 9), .LaceRight = Number(f, 10), .StraightCorrL = Number(f, 11), .StraightCorrR = Number(f, 12), .Comment = Text(f, 13)}
    End Function

    Public Function ParseSpoke(ByVal value As String) As structSpoke
        Dim f = value.Split(";"c)
        Return New structSpoke With {.emod = Number(f, 0), .Thickends = Number(f, 1) <> 0, .headlength = Number(f, 2), .endlength = Number(f, 3),
            .headsquare = Number(f, 4), .endsquare = Number(f, 5), .midsquare = Number(f, 6), .middlewith = Number(f, 7), .middlethick = Number(f, 8),
            .weight = Number(f, 9), .vendortension = Number(f, 10), .bladed = Number(f, 11) <> 0}
    End Function
End Module

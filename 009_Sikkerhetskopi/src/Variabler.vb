Imports System.IO

Namespace Variabler

    ''' <summary>
    ''' This machine: its name, the program's folder and drive, and its drives as roots that DriveInfo takes.
    ''' </summary>
    Friend NotInheritable Class Maskin

        ''' <summary>
        ''' Folders that stand for plugged-in removable drives, separated as in PATH, for machines that
        ''' report none (see the README).
        ''' </summary>
        Public Const PinneVariabel As String = "ALRAVIO_MINNEPINNER"

        Public Shared ReadOnly Property Navn As String
            Get
                Return Environment.MachineName
            End Get
        End Property

        Public Shared ReadOnly Property GjeldendeKatalog As String
            Get
                Return My.Application.Info.DirectoryPath
            End Get
        End Property

        Public Shared ReadOnly Property GjeldendeStasjon As String
            Get
                Return New DriveInfo(GjeldendeKatalog).RootDirectory.FullName
            End Get
        End Property

        Public Shared Function GetDriveLetters() As ArrayList
            Dim _stasjoner As New ArrayList
            For Each _stasjon As DriveInfo In DriveInfo.GetDrives()
                _stasjoner.Add(_stasjon.RootDirectory.FullName)
            Next
            Return _stasjoner
        End Function

        Public Shared Function GetRemovableDriveLetters() As ArrayList
            Dim _stasjoner As New ArrayList
            For Each _stasjon As DriveInfo In DriveInfo.GetDrives()
                If _stasjon.DriveType = DriveType.Removable Then _stasjoner.Add(_stasjon.RootDirectory.FullName)
            Next
            For Each _mappe As String In (Environment.GetEnvironmentVariable(PinneVariabel) & "").Split(Path.PathSeparator)
                If _mappe.Length > 0 AndAlso Directory.Exists(_mappe) Then _stasjoner.Add(_mappe)
            Next
            Return _stasjoner
        End Function
    End Class

    ''' <summary>
    ''' The backup settings and history. They are kept in InstillingerFil under ArbeidsKatalog on the stick
    ''' whose settings were found last, or beside the program while no stick's were or since BrukProgrammetsKatalog.
    ''' </summary>
    Friend NotInheritable Class USBInstillinger

        Public Const InstillingerFil As String = "Sikkerhetskopi.xml"

        Public Shared BrukUSBInstillinger As Boolean = False
        Public Shared ValgtGjenopprettingsFil As String = ""
        Public Shared VisGjenoppretting As Boolean = False
        ''' <summary>The stick's root, ending in "\"; empty for the program's own folder.</summary>
        Public Shared ArbeidsStasjon As String = ""
        ''' <summary>The stick's AlraVio folder, ending in "\".</summary>
        Public Shared ArbeidsKatalog As String = ""

        Private Shared ReadOnly Pinne As New Data.InstillingerDS
        ''' <summary>The settings and history beside the program, kept apart from a stick's.</summary>
        Public Shared ReadOnly Lokal As New Data.InstillingerDS

        ''' <summary>The stick's settings while they are in use, else Lokal.</summary>
        Public Shared ReadOnly Property ds As Data.InstillingerDS
            Get
                If ArbeidsKatalog.Length = 0 Then Return Lokal
                Return Pinne
            End Get
        End Property

        Public Shared ReadOnly Property tabell As Data.InstillingerDS
            Get
                Return ds
            End Get
        End Property

        Public Shared ReadOnly Property DSTable As Data.InstillingerDS
            Get
                Return ds
            End Get
        End Property

        Public Shared ReadOnly Property PinneHistorikk As Data.InstillingerDS.PinneHistorikkDataTable
            Get
                Return ds.PinneHistorikk
            End Get
        End Property

        ''' <summary>
        ''' True when the drive holds settings; they are then the ones loaded and saved.
        ''' </summary>
        Public Shared Function EksistererInstillingsFil(ByVal _rot As String) As Boolean
            Dim _stasjon As String = SlaaSammedBaneOgFil(_rot, "")
            If Not File.Exists(_stasjon & "AlraVio\" & InstillingerFil) Then Return False
            ArbeidsStasjon = _stasjon
            ArbeidsKatalog = _stasjon & "AlraVio\"
            Return True
        End Function

        ''' <summary>From here on the settings beside the program are the ones loaded and saved.</summary>
        Public Shared Sub BrukProgrammetsKatalog()
            ArbeidsStasjon = ""
            ArbeidsKatalog = ""
        End Sub

        Private Shared ReadOnly Property LokalFil As String
            Get
                Return SlaaSammedBaneOgFil(Maskin.GjeldendeKatalog, InstillingerFil)
            End Get
        End Property

        Private Shared ReadOnly Property Fil As String
            Get
                If ArbeidsKatalog.Length = 0 Then Return LokalFil
                Return ArbeidsKatalog & InstillingerFil
            End Get
        End Property

        Public Shared Sub LastInstillinger()
            Last(ds, Fil)
        End Sub

        ''' <summary>Loads Lokal, whichever settings are in use.</summary>
        Public Shared Sub LastLokal()
            Last(Lokal, LokalFil)
        End Sub

        Private Shared Sub Last(ByVal _ds As Data.InstillingerDS, ByVal _fil As String)
            _ds.Clear()
            If File.Exists(_fil) Then _ds.ReadXml(_fil)
        End Sub

        Public Shared Sub LagreInstillinger()
            Directory.CreateDirectory(Path.GetDirectoryName(Fil))
            ds.WriteXml(Fil)
        End Sub
    End Class

    ''' <summary>
    ''' The switches the program is started with: "/gjenopprett" opens it on the restore tab.
    ''' </summary>
    Friend NotInheritable Class CommandLineArguments

        Public Shared ReadOnly Property ErGjenoppretting As Boolean
            Get
                For Each _arg As String In My.Application.CommandLineArgs
                    If String.Equals(_arg, "/gjenopprett", StringComparison.OrdinalIgnoreCase) Then Return True
                Next
                Return False
            End Get
        End Property
    End Class
End Namespace

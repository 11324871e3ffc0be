''' <summary>
''' Holds what the table keeps between openings and the car's current setup, and starts the
''' program with the table as its window.
''' </summary>
Public Module Start
    ''' <summary>
    ''' Columns 1 to 3 of the table, as Form2 stored them when it closed. Empty entries keep the
    ''' defaults of Form2_Load.
    ''' </summary>
    Public Structure Form2Werte
        Public Reifen1 As String
        Public Reifen2 As String
        Public Reifen3 As String
        Public AchsRitzel1 As String
        Public AchsRitzel2 As String
        Public AchsRitzel3 As String
        Public MotorRitzel1 As String
        Public MotorRitzel2 As String
        Public MotorRitzel3 As String
    End Structure

    Public Form2Data As Form2Werte

    ' Aktuelle Fahrzeugabstimmung (Spalte und Zeile 4 der Tabelle)
    Public AktMoRitzel As String = "9"
    Public AktARitzel As String = "28"
    Public AktReifenD As String = "19.0"

    ' Form2Data is kept in this file beside the program; deleting it brings the defaults back.
    Friend DatenDatei As String = Path.Combine(Application.StartupPath, "Form2Data.xml")

    ''' <summary>
    ''' SlotCarTuner.exe [motor pinion] [axle gear] [tyre diameter], e.g. 12 33 20,5
    ''' </summary>
    Public Sub Main(ByVal args() As String)
        If args.Length > 0 Then AktMoRitzel = args(0)
        If args.Length > 1 Then AktARitzel = args(1)
        If args.Length > 2 Then AktReifenD = args(2)
        LadeForm2Data()
        Application.Run(New Form2)
        SpeichereForm2Data()
    End Sub

    Friend Sub LadeForm2Data()
        If Not File.Exists(DatenDatei) Then Return
        Using Datei As FileStream = File.OpenRead(DatenDatei)
            Form2Data = New Xml.Serialization.XmlSerializer(GetType(Form2Werte)).Deserialize(Datei)
        End Using
    End Sub

    Friend Sub SpeichereForm2Data()
        Using Datei As FileStream = File.Create(DatenDatei)
            Call New Xml.Serialization.XmlSerializer(GetType(Form2Werte)).Serialize(Datei, Form2Data)
        End Using
    End Sub
End Module

' Stands in for an SMS device attached by its cable: one XML file in the folder devices/ beside
' the program, read with XmlSerializer. The fields marked XmlIgnore are the device's state while
' the program runs; nothing is written back to the file.
Public Class Device
    Public HardwareVersion As String
    Public SoftwareVersion As String
    Public ServiceCentre As String
    Public Signal As Integer
    Public BatteryPercent As Integer
    Public BatteryVoltage As Integer
    Public ChargeStatus As Short
    Public Messages As New List(Of Sms)

    <XmlIgnore> Public Name As String
    <XmlIgnore> Public ModemOn As Boolean = True
    <XmlIgnore> Public PduMode As Boolean = True
    <XmlIgnore> Public CharSet As Short = 1
    <XmlIgnore> Public ClockOffset As TimeSpan

    Public Shared Function Load(ByVal path As String) As Device
        Using stream = IO.File.OpenRead(path)
            Dim loaded = CType(New XmlSerializer(GetType(Device)).Deserialize(stream), Device)
            loaded.Name = IO.Path.GetFileNameWithoutExtension(path)
            Return loaded
        End Using
    End Function

    Public Function Clock() As DateTime
        Return DateTime.Now + ClockOffset
    End Function
End Class

' One SMS in a stand-in device's memory.
Public Class Sms
    Public Index As Short
    Public Status As String
    Public Number As String
    Public Time As DateTime
    Public Text As String
End Class

' Test helper: answers the modal windows a job opens (message boxes and the program's own forms)
' so a test can run the program's own paths under Xvfb. Message box texts are kept in Mensajes.
Public NotInheritable Class Dialogos
    Implements IDisposable

    Public ReadOnly Mensajes As New List(Of String)
    ''' <summary>The reports shown on screen (NorveLor's viewer window), closed once kept.</summary>
    Public ReadOnly Reportes As New List(Of CrystalDecisions.CrystalReports.Engine.ReportDocument)
    ''' <summary>Buttons to press on the next message boxes, in order; then Predeterminada.</summary>
    Public ReadOnly Respuestas As New Queue(Of DialogResult)
    Public Predeterminada As DialogResult = DialogResult.OK

    Private ReadOnly _Acciones As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly _Atendidas As New HashSet(Of Form)
    Private ReadOnly _Reloj As New Timer With {.Interval = 50}

    Public Sub New()
        AddHandler _Reloj.Tick, AddressOf Revisar
        _Reloj.Start()
    End Sub

    ''' <summary>Runs Accion once on each form of type T that opens.</summary>
    Public Sub Cuando(Of T As Form)(ByVal Accion As Action(Of T))
        _Acciones.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) Accion(CType(f, T))))
    End Sub

    Private Sub Revisar(ByVal sender As Object, ByVal e As EventArgs)
        Dim Abiertas As New List(Of Form)
        For Each f As Form In Application.OpenForms
            Abiertas.Add(f)
        Next
        For Each f As Form In Abiertas
            If _Atendidas.Contains(f) OrElse Not f.Visible Then Continue For
            If f.GetType.Name = "MessageBoxForm" Then
                _Atendidas.Add(f)
                Mensajes.Add(Texto_Mensaje(f))
                Dim Boton As DialogResult = If(Respuestas.Count > 0, Respuestas.Dequeue, Predeterminada)
                Dim Botones As New List(Of Button)
                For Each c As Control In f.Controls
                    If TypeOf c Is Button Then Botones.Add(CType(c, Button))
                Next
                ' By text first: Mono's "No" of Yes/No/Cancel also carries DialogResult.Cancel.
                Dim Elegido As Button = Botones.Find(Function(b) b.Text = Boton.ToString)
                If Elegido Is Nothing Then Elegido = Botones.Find(Function(b) b.DialogResult = Boton)
                If Elegido Is Nothing Then Elegido = Botones(0)
                Elegido.PerformClick()
            ElseIf f.Controls.Count > 0 AndAlso TypeOf f.Controls(0) Is CrystalDecisions.Windows.Forms.CrystalReportViewer Then
                _Atendidas.Add(f)
                Reportes.Add(CType(CType(f.Controls(0), CrystalDecisions.Windows.Forms.CrystalReportViewer).ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument))
                f.Close()
            Else
                For Each a As KeyValuePair(Of Type, Action(Of Form)) In _Acciones.ToArray
                    If a.Key.IsInstanceOfType(f) Then
                        _Atendidas.Add(f)
                        a.Value.Invoke(f)
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    Private Shared Function Texto_Mensaje(ByVal f As Form) As String
        For Each Campo As Reflection.FieldInfo In f.GetType.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If Campo.FieldType Is GetType(String) AndAlso Campo.Name.Contains("text") Then Return CStr(Campo.GetValue(f))
        Next
        Return f.Text
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _Reloj.Stop()
        _Reloj.Dispose()
    End Sub
End Class

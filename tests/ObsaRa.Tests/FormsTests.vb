Imports ObsaRa

''' <summary>
''' Every form of ObsaRa is created and shown with its controls (offline, so the
''' timers' group reads return at once), and with no placeholder text.
''' </summary>
<Collection("ObsaRa")>
Public Class FormsTests
    Private Shared Function Tutti(Of T As Control)(ByVal c As Control) As List(Of T)
        Dim r As New List(Of T)
        For Each x As Control In c.Controls
            If TypeOf x Is T Then r.Add(x)
            r.AddRange(Tutti(Of T)(x))
        Next
        Return r
    End Function

    <Fact>
    Public Sub EveryFormIsCreatedAndShownWithItsControls()
        Costanti.offline = True
        Finestra()
        Assert.Equal(2051, Costanti.lista.Count)
        Dim tipi = GetType(MDIForm).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(Form))).OrderBy(Function(t) t.Name).ToList()
        Assert.True(tipi.Count >= 36)
        Dim mancanti As New List(Of String), segnaposto As New List(Of String)
        For Each t In tipi
            If t Is GetType(MDIForm) Then Continue For
            Dim f As Form = Activator.CreateInstance(t)
            f.Show()
            Application.DoEvents()
            If Tutti(Of Control)(f).Count = 0 Then mancanti.Add(t.Name)
            ' No designer's placeholder shows: a title that is the form's own name (the touch keyboards,
            ' which nothing opens, aside), or an "xx" before the number that the code appends.
            If (f.Text = t.Name AndAlso Not t.Name.StartsWith("Tastiera")) OrElse Tutti(Of Control)(f).Any(Function(c) c.Text.ToUpper().Contains("XX ")) Then segnaposto.Add(t.Name)
            Select Case t.Name
                Case "FrmSlaveFreddoA", "FrmSlaveFreddoB"
                    Assert.Equal(4, Tutti(Of TabPage)(f).Count)
                    Assert.True(Tutti(Of FullCtr)(f).Count > 200, t.Name)
                Case "FrmMenuRidotto"
                    Dim pagine = Tutti(Of TabPage)(f)
                    Assert.Equal(24, pagine.Count)
                    Assert.All(pagine, Sub(p) Assert.NotEmpty(Tutti(Of CheckBox)(p)))
                    Assert.Equal(768, Tutti(Of CheckBox)(f).Count)
                Case "FrmBattuteFreddoA", "FrmBattuteFreddoB", "FrmGratisFreddoA", "FrmGratisFreddoB", "FrmProvaFreddoA", "FrmProvaFreddoB"
                    Assert.True(Tutti(Of TextBox)(f).Count = 144, t.Name & " " & Tutti(Of TextBox)(f).Count)
                    Assert.True(Tutti(Of Label)(f).Count >= 140, t.Name)
            End Select
            ' Mono's MDI does not survive closing many children: each is hidden with its timers stopped.
            For Each campo In t.GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Where(Function(c) c.FieldType Is GetType(Timer))
                CType(campo.GetValue(f), Timer)?.Stop()
            Next
            f.Hide()
            Nascoste.Add(f)
        Next
        Assert.Empty(mancanti)
        Assert.Empty(segnaposto)
    End Sub
End Class

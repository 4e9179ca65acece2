Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test starts with an empty agenda and closes the windows it opened.
Public MustInherit Class Janelas
    Implements IDisposable

    ''' <summary>
    ''' Module fields outlive each test instance, so without this reset one test's contacts and
    ''' position would leak into the next.
    ''' </summary>
    Protected Sub New()
        ' Fifteen empty slots, 0 to 14, the same size as the module's declaration.
        ArrayAgenda = New Contacto(14) {}
        Index = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing a form removes it from OpenForms, so the list is copied before the loop.
        For Each janela As Form In Application.OpenForms.Cast(Of Form).ToList()
            janela.Dispose()
        Next
    End Sub

    Protected Shared Function Aberta(Of T As Form)() As T
        ' Hidden forms are ignored; Single throws unless exactly one visible form of type T
        ' exists.
        Return Application.OpenForms.OfType(Of T).Single(Function(janela) janela.Visible)
    End Function

    ''' <summary>
    ''' Phone and mobile carry the slot number, so slot 1 gives "211" and "911"; the birth date is
    ''' left as it was.
    ''' </summary>
    Protected Shared Sub Poe(ByVal slot As Integer, ByVal nome As String, Optional ByVal apelido As String = "Silva", Optional ByVal empresa As String = "Empresa")
        ArrayAgenda(slot).Nome = nome
        ArrayAgenda(slot).Apelido = apelido
        ArrayAgenda(slot).Email = nome & "@mail.pt"
        ArrayAgenda(slot).Telefone = "21" & slot
        ArrayAgenda(slot).Celular = "91" & slot
        ArrayAgenda(slot).Empresa = empresa
        ArrayAgenda(slot).Sexo = "Feminino"
    End Sub
End Class

' Answers Mono's modal message boxes and file dialogs from a timer that ticks inside their loop.
' A file dialog gets the file name given, or is cancelled when none is given.
Public Class Respostas
    Implements IDisposable

    ''' <summary>
    ''' Text of each message box answered, in the order they appeared.
    ''' </summary>
    Public ReadOnly Mensagens As New List(Of String)
    Public Dialogos As Integer
    Private ReadOnly resposta As DialogResult
    Private ReadOnly ficheiro As String
    ''' <summary>
    ''' A box still open on the next tick is already here, so it is neither answered nor counted
    ''' twice.
    ''' </summary>
    Private ReadOnly respondidas As New HashSet(Of Form)
    Private WithEvents relogio As New Timer With {.Interval = 100}

    Public Sub New(ByVal resposta As DialogResult, Optional ByVal ficheiro As String = Nothing)
        Me.resposta = resposta
        Me.ficheiro = ficheiro
        ' Starting here means an instance must exist before the click that opens a box or dialog.
        relogio.Start()
    End Sub

    Private Sub relogio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles relogio.Tick
        For Each janela As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' HashSet.Add returns False for a form already seen.
            If Not respondidas.Add(janela) Then Continue For
            Select Case janela.GetType().Name
                Case "MessageBoxForm"
                    ' The message text is read from a private field of that form through
                    ' reflection.
                    Mensagens.Add(CStr(janela.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(janela)))
                    ' Setting DialogResult on a modal form closes it with that answer.
                    janela.DialogResult = resposta
                Case "DialogForm"
                    Dialogos += 1
                    Dim controlos = Todos(janela)
                    If ficheiro IsNot Nothing Then
                        controlos.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = ficheiro
                    End If
                    ' With no file name the dialog is cancelled; otherwise its Open or Save button
                    ' is pressed, whichever it has.
                    controlos.OfType(Of Button).First(Function(b) If(ficheiro Is Nothing, b.Text = "Cancel", b.Text = "Open" OrElse b.Text = "Save")).PerformClick()
                Case Else
                    ' Other windows are forgotten again, so the set holds only the boxes and
                    ' dialogs answered.
                    respondidas.Remove(janela)
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Depth first, each control before its own children, so controls nested in panels are found
    ''' too.
    ''' </summary>
    Private Shared Function Todos(ByVal pai As Control) As List(Of Control)
        Dim lista As New List(Of Control)
        For Each filho As Control In pai.Controls
            lista.Add(filho)
            lista.AddRange(Todos(filho))
        Next
        Return lista
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Ticks stop here, so boxes raised after the Using block are no longer answered.
        relogio.Dispose()
    End Sub
End Class

Imports System.Windows.Forms

Public MustInherit Class AbstractControl
    Implements ICommand, IObserver

#Region " Module-level declarations "

    ''' <summary>
    ''' Form amalyen keresztül meghívtuk.
    ''' </summary>
    Protected CallForm As System.Windows.Forms.Form

    ''' <summary>
    ''' Objektum view része.
    ''' </summary>
    Protected View As AbstractForm

    ''' <summary>
    ''' Objektum model része.
    ''' </summary>
    Protected Model As AbstractModel

    ''' <summary>
    ''' Vezérlő által visszaadott értékek.
    ''' </summary>
    Protected result As Object

#End Region

    ''' <summary>
    ''' Konstruktor.
    ''' </summary>
    ''' <param name="CallForm">Formok ahonnan hivatkoztunk.</param>
    Public Sub New(ByVal CallForm As System.Windows.Forms.Form)
        Me.CallForm = CallForm
    End Sub

    ''' <summary>
    ''' Parancs üzenetek fogadása.
    ''' </summary>
    ''' <param name="Sender">Küldő objektum neve.</param>
    ''' <param name="Args">Paraméterek listája, amelyek úgy küldhetők, mint (paraméter neve, paraméter érték) pár.</param>
    ''' <returns>Visszatérési értéket.</returns>
    Public Overridable Function DoCommand(ByVal Sender As Object, ByVal Args As System.Collections.Hashtable) As Object Implements ICommand.DoCommand
        Try
            result = Nothing
            If Me.BeforeDoCommand(Sender, Args) Then
                If Not Model Is Nothing AndAlso Sender.GetType.ToString = "CaltaVik.DbButton" Then
                    result = Model.DoCommand(Sender, Args)
                End If
            End If
            Me.AfterDoCommand(Sender, Args)
            Return result
        Catch ex As Exception
            If Not Me.OnException(ex) Then Throw
        End Try
    End Function

    ''' <summary>
    ''' Kivételes helyzetek kezelésére.
    ''' </summary>
    ''' <param name="ex">Kezelendő kivétel.</param>
    ''' <returns>Igaz, ha vele végeztünk és a hívónak nem kell tovább kezelnie.</returns>
    Public Overridable Function OnException(ByVal ex As Exception) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Parancs üzenetek fogadása előtti művelet.
    ''' </summary>
    ''' <param name="sender">Küldő objektum neve.</param>
    ''' <param name="args">Paraméterek listája, amelyek úgy küldhetők, mint (paraméter neve, paraméter érték) pár.</param>
    ''' <returns>Igaz, ha minden rendben.</returns>
    ''' <remarks>A DoCommand előtt futó metódus.</remarks>
    Protected Overridable Function BeforeDoCommand(ByVal sender As Object, ByVal args As System.Collections.Hashtable) As Boolean Implements ICommand.BeforeDoCommand
        Return True
    End Function

    ''' <summary>
    ''' Parancs üzenetek fogadása utáni művelet.
    ''' </summary>
    ''' <param name="sender">Küldő objektum neve.</param>
    ''' <param name="args">Paraméterek listája, amelyek úgy küldhetők, mint (paraméter neve, paraméter érték) pár.</param>
    ''' <returns>Igaz, ha minden rendben.</returns>
    ''' <remarks>A DoCommand után futó metódus.</remarks>
    Protected Overridable Function AfterDoCommand(ByVal sender As Object, ByVal args As System.Collections.Hashtable) As Boolean Implements ICommand.AfterDoCommand
        Return True
    End Function

    Public Overridable Sub Update() Implements IObserver.Update
    End Sub

    Public Overridable Sub Update(ByVal args As Object) Implements IObserver.Update
    End Sub

End Class

' Controls the screen that generates supplier invoices from BSP data by passing hashtable commands
' between a view and a BSPModel. "ShowBSPGenerator" builds the view and the model and copies the
' supplier table from the view into the model. "Generate" starts the model, and "Cancel" is
' forwarded to it. The model's progress, debug and error notifications return through Update and
' are passed on to the view.
Imports CaltaVik

Public Class BSPControl
    Inherits AbstractControl


    Public Sub New(ByVal CallForm As System.Windows.Forms.Form)
        MyBase.New(CallForm)
    End Sub


    Protected Overrides Function BeforeDoCommand(ByVal sender As Object, _
                                                 ByVal args As System.Collections.Hashtable) As Boolean

        If args.Contains("Cmd") Then
            Dim c As String = args("Cmd")
            If c = "ShowBSPGenerator" Then
                ' The view must exist before the model is built, because the model takes its
                ' database connection from View.DbConnection.
                initView()
                Dim OfficeTechId As Integer = args("OfficeTechId")
                Dim UserUniId As Integer = args("UserUniId")
                Dim UserTechId As Integer = args("UserTechId")
                Model = New BSPModel(View.DbConnection, OfficeTechId, UserUniId, UserTechId)
                Model.AddObserver(Me)
                ' One hashtable carries both commands; Clear removes the first Cmd key, since
                ' Hashtable.Add throws on a duplicate key.
                Dim ht As New Collections.Hashtable
                ht.Add("Cmd", "GetSupplierTable")
                Dim ot As DataTable = View.DoCommand(Me, ht)
                ht.Clear()
                ht.Add("Cmd", "SetSupplierTable")
                ht.Add("SupplierTable", ot)
                Model.DoCommand(Me, ht)

                Return True
            End If

            If c = "Generate" Then
                Model.Init()
                Return True
            End If

            If c = "Cancel" Then
                Model.DoCommand(sender, args)
                Return True
            End If

        End If

        ' Args without a Cmd key, or with any other command, return False.
        Return False
    End Function

    Public Overrides Sub Update(ByVal args As Object)
        If CType(args, Collections.Hashtable).Contains("Cmd") Then
            Dim c As String = CType(args, Collections.Hashtable)("Cmd")
            ' Only these notifications reach the view, passed on in the same hashtable; any other
            ' command is ignored.
            If _
                c = "InitProgressBar" Or _
                c = "StepProgressBar" Or _
                c = "StopProgressBar" Or _
                c = "Debug" Or _
                c = "Error" Then
                View.DoCommand(Me, args)
            End If
        End If
    End Sub

    Protected Sub initView()
        View = New daldelorBSPGenerator(Me)
        CType(CallForm, MainForm).FormBirth(View, Nothing)
        CType(View, System.Windows.Forms.Control).Text = "BSP-ből szállítói számla generálás"
    End Sub

End Class

''' <summary>
''' Opens Form1 as the program does and drives it as a user would: typing into a field and
''' leaving it, clicking, and answering the message boxes the form opens.
''' </summary>
Friend Module Fenetre

    Function Ouvrir() As Form1
        Dim f As New Form1()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Types texte into champ, then moves the focus on so that champ's Leave runs.</summary>
    Sub Saisir(ByVal f As Form1, ByVal champ As TextBox, ByVal texte As String)
        champ.Focus()
        champ.Text = texte
        f.Dizieme.Focus()
        Application.DoEvents()
    End Sub

    ''' <summary>Runs action, closing every message box it opens; gives back their texts.</summary>
    Function Messages(ByVal action As Action) As List(Of String)
        Dim vus As New List(Of String)
        Dim veille As New Timer With {.Interval = 50}
        AddHandler veille.Tick,
            Sub()
                For Each boite As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                    If boite.GetType().Name = "MessageBoxForm" Then
                        vus.Add(CStr(boite.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(boite)))
                        boite.Close()
                    End If
                Next
            End Sub
        veille.Start()
        Try
            action()
        Finally
            veille.Dispose()
        End Try
        Return vus
    End Function

    ''' <summary>
    ''' Runs the message loop, as the program does, until condition holds, for at most secondes.
    ''' </summary>
    Function Attendre(ByVal condition As Func(Of Boolean), Optional ByVal secondes As Integer = 60) As Boolean
        Dim limite = DateTime.Now.AddSeconds(secondes)
        Dim boucle As New ApplicationContext()
        Dim veille As New Timer With {.Interval = 20}
        AddHandler veille.Tick, Sub() If condition() OrElse DateTime.Now > limite Then boucle.ExitThread()
        veille.Start()
        Application.Run(boucle)
        veille.Dispose()
        Return condition()
    End Function

End Module

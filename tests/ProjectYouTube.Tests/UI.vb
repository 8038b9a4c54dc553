Imports System.Reflection

''' <summary>
''' Drives the program's own controls as a user would: raises their events through the protected
''' On... methods, and closes the modal windows that the program opens.
''' </summary>
Module UI
    Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    Sub ClickLink(ByVal link As LinkLabel)
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(New LinkLabel.Link()))
    End Sub

    ''' <summary>
    ''' Once a visible window whose type is named typeName opens, hands it to act, then closes it
    ''' if act left it open.
    ''' </summary>
    Function WhenShown(ByVal typeName As String, ByVal act As Action(Of Form)) As Timer
        Dim tm As New Timer With {.Interval = 20}
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms
                                    If f.GetType().Name = typeName AndAlso f.Visible Then
                                        tm.Stop()
                                        act(f)
                                        If f.Visible Then f.Close()
                                        Return
                                    End If
                                Next
                            End Sub
        tm.Start()
        Return tm
    End Function

    ''' <summary>Each star as F (full), H (half), D (dim) or - (none), by the colour of its image.</summary>
    Function Stars(ByVal tile As YouTubeItem) As String
        Dim full As Color = New Bitmap("full_star.gif").GetPixel(0, 0), half As Color = New Bitmap("half.gif").GetPixel(0, 0)
        Dim letters As String = ""
        For Each star As Bitmap In {tile.Star1, tile.Star2, tile.Star3, tile.Star4, tile.Star5}
            Dim colour As Color = If(star Is Nothing, Color.Empty, star.GetPixel(0, 0))
            letters &= If(star Is Nothing, "-", If(colour = full, "F", If(colour = half, "H", "D")))
        Next
        Return letters
    End Function

    ''' <summary>Settings as settings.xml holds them, whatever an earlier test applied.</summary>
    Sub ResetSettings()
        ds = New DataSet
        readsettings()
    End Sub
End Module

' Checks through App.Run's form callback that startup shows the form, sets isHIDconnected with a
' LimeGreen button, puts Buck1 first, leaves TabPage99 out and sets I2Caddress.
Imports System.Drawing

Public Class StartTests

    <Fact>
    Public Sub StartsConnectedShowingTheRegisterTabs()
        App.Run(Sub(f)
                    Assert.True(f.Visible)
                    Assert.True(isHIDconnected)
                    Assert.Equal(Color.LimeGreen, f.btnHIDConnect.BackColor)
                    Assert.Equal("Buck1", f.tabBank.TabPages(0).Text)
                    ' Cast turns the untyped TabPages collection into a typed sequence that
                    ' DoesNotContain can search.
                    Assert.DoesNotContain(f.TabPage99, f.tabBank.TabPages.Cast(Of TabPage))
                    Assert.Equal(&H12, I2Caddress)
                End Sub)
    End Sub

End Class

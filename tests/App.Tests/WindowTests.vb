Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

Public Class WindowTests

    <Fact>
    Public Sub OptionsOffersTheTwoStartChoicesAndTheHomepage()
        ' Each form is built but never shown, so construction alone must set these properties;
        ' Using disposes it afterward.
        Using options As New IceCat.Options()
            Assert.Equal(New Size(16, 16), options.Icon.Size)
            Assert.Equal("Optionen", options.Text)
            ' Both entries must appear in exactly this order, compared item by item.
            Assert.Equal(New Object() {"Startseite anzeigen", "Leere Seite anzeigen"}, options.ComboBox1.Items.Cast(Of Object)())
            Assert.Equal("http://", options.TextBox1.Text)
            ' The homepage box sits inside the Start control, not directly on the form.
            Assert.Same(options.Start, options.TextBox1.Parent)
        End Using
    End Sub

    <Fact>
    Public Sub InfoShowsItsPageFillingTheWindow()
        Using info As New IceCat.SystemBrowser()
            Assert.Equal(New Size(16, 16), info.Icon.Size)
            Assert.Equal("Info", info.Text)
            ' The form itself is the parent, so Fill stretches the browser over the whole client
            ' area.
            Assert.Same(info, info.WebBrowser1.Parent)
            Assert.Equal(DockStyle.Fill, info.WebBrowser1.Dock)
        End Using
    End Sub

    <Fact>
    Public Sub TwitterInfoShowsItsPageFillingTheWindow()
        Using twitter As New IceCat.Twitter_Info()
            Assert.Equal(New Size(16, 16), twitter.Icon.Size)
            Assert.Equal("ExampleUser @ Twitter", twitter.Text)
            Assert.Same(twitter, twitter.WebBrowser1.Parent)
            Assert.Equal(DockStyle.Fill, twitter.WebBrowser1.Dock)
        End Using
    End Sub
End Class

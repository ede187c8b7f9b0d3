Imports SScada

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class OpenTests
    <Theory>
    <InlineData(GetType(vb22_4outA))>
    <InlineData(GetType(vb22_16outA))>
    <InlineData(GetType(vb22_8avA))>
    <InlineData(GetType(vb22_16avA))>
    Public Sub WithoutBoardOrSettingsTheDefaultsShowAndTheGroupStaysDisabled(type As Type)
        Using bench As New Bench()
            Dim form = bench.Show(type)
            Assert.Equal("1", Bench.Find(form, "txtCom").Text)
            Assert.Equal("9600", Bench.Find(form, "txtBaud").Text)
            Assert.Equal(Color.LightPink, Bench.Find(form, "LblMsg").BackColor)
            Assert.StartsWith("Error opening port: ", Bench.Find(form, "LblMsg").Text)
            Assert.False(Bench.Find(form, "GroupBox2").Enabled)
        End Using
    End Sub
End Class

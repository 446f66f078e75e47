''' <summary>
''' Checks Get Stage/Discharge and the log menu without fetching any page; each test writes xml.txt
''' itself, and ValueLine gives a line as the browser's XML view shows it. Of the two values found,
''' the smaller shows as stage and the larger as discharge (3.12 against 850, 2.9 against 790). Each
''' press appends to inetgw.txt the time, stage and discharge in three right-aligned 12-character
''' columns. Setting Text4 to another tag finds values in plain short lines too. Too few values,
''' deleting a log, and viewing a missing log each give one checked message box.
''' </summary>
Public Class ResultsTests

    ''' <summary>A line of xml.txt as the browser shows a WaterML value element.</summary>
    Friend Shared Function ValueLine(value As String) As String
        Return "<DIV><SPAN class=""m"">&lt;</SPAN><SPAN class=""t"">wml2:value</SPAN><SPAN class=""m"">&gt;</SPAN><SPAN class=""tx"">" & value &
               "</SPAN><SPAN class=""m"">&lt;/</SPAN><SPAN class=""t"">wml2:value</SPAN><SPAN class=""m"">&gt;</SPAN></DIV>"
    End Function

    <Fact>
    Public Sub GetStageDischargeShowsTheSmallerAsStageAndLogsEachReading()
        Run(Sub()
                File.WriteAllLines("xml.txt", {"<DIV>header</DIV>", ValueLine("850"), ValueLine("3.12")})
                Main.Command3.PerformClick()
                Assert.Equal("3.12", Main.Text5.Text)
                Assert.Equal("850", Main.Text6.Text)
                Assert.True(Date.TryParse(Main.LblTimeDate.Text, Nothing))
                Main.Command3.PerformClick()
                Dim log = File.ReadAllLines("inetgw.txt")
                Assert.Equal(2, log.Length)
                Assert.Equal(String.Format("{0,12}{1,12}{2,12}", Main.LblTimeDate.Text, "3.12", "850"), log(1))
                ' A page whose lines end soon after the value.
                Main.Text4.Text = "<value>"
                File.WriteAllLines("xml.txt", {"<value>790</value>", "<value>2.9</value>"})
                Main.Command3.PerformClick()
                Assert.Equal({"2.9", "790"}, {Main.Text5.Text, Main.Text6.Text})
                Assert.Empty(Shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub GetStageDischargeWithoutBothValuesSaysTheyCouldNotBeFound()
        Run(Sub()
                Main.Command3.PerformClick()
                File.WriteAllLines("xml.txt", {ValueLine("850")})
                Main.Command3.PerformClick()
                Assert.Equal({"The Stage and/or Discharge couldn't be found", "The Stage and/or Discharge couldn't be found"}, Shown)
                Assert.Equal("", Main.Text5.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheLogAndSaysSoOnlyWhenThereIsOne()
        Run(Sub()
                File.WriteAllText("inetgw.txt", "a reading")
                Main.DeleteToolStripMenuItem.PerformClick()
                Assert.False(File.Exists("inetgw.txt"))
                Main.DeleteToolStripMenuItem.PerformClick()
                Assert.Equal({"The log file has been deleted."}, Shown)
            End Sub)
    End Sub

    <Fact>
    Public Sub ViewWithNoLogSaysTheLogCouldNotBeFound()
        Run(Sub()
                Main.ViewToolStripMenuItem.PerformClick()
                Assert.Equal({"The log file inetgw.txt couldn't be found - try loading and searching a website first."}, Shown)
            End Sub)
    End Sub
End Class

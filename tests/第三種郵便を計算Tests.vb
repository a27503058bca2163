'Windows Forms under Mono wants one thread: the form tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the form through its own list and menu items, as a user picks a weight.
''' </summary>
Public Class 第三種郵便を計算Tests
    Implements IDisposable

    Private ReadOnly form As New 第三種郵便を計算

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Index 0 is third-class, 1 mail delivery, 2 booklet parcel and 3 non-standard mail, the order
    ''' the later tests read from Rates().
    ''' </summary>
    Private Function RateLabels() As Label()
        Return {form.Label5, form.Label7, form.Label8, form.Label9}
    End Function

    Private Function Rates() As String()
        Return RateLabels().Select(Function(label) label.Text).ToArray()
    End Function

    <Fact>
    Public Sub PickingAWeightInTheListShowsItsFourRates()
        form.ListBox1.SelectedItem = "200gまで"
        Assert.Equal({"84", "160", "210", "240"}, Rates())
    End Sub

    <Fact>
    Public Sub ClearingTheListSelectionResetsOnlyTheThirdClassRate()
        form.ListBox1.SelectedItem = "50gまで"
        form.ListBox1.ClearSelected()
        ' The empty-selection branch writes only Label5, so Label7 to Label9 still hold the 50g
        ' values 80, 180 and 120.
        Assert.Equal({"不明", "80", "180", "120"}, Rates())
    End Sub

    <Fact>
    Public Sub AMenuWeightShowsItsFourRatesAndLeavesTheListSelection()
        form.ListBox1.SelectedItem = "200gまで"
        ' The 450g menu item is picked while 200g stays selected in the list.
        form.G450までToolStripMenuItem12.PerformClick()
        Assert.Equal({"124", "210", "290", "390"}, Rates())
        Assert.Equal("200gまで", form.ListBox1.SelectedItem)
    End Sub

    <Fact>
    Public Sub TheListAndThe送料MenuGiveTheSameRatesForEveryWeight()
        ' Walks both submenu levels in order, pairing each menu item with the ListBox item at the
        ' same index, so the two must list weights in the same order.
        Dim index = 0
        For Each band As ToolStripMenuItem In form.送料SToolStripMenuItem.DropDownItems
            For Each item As ToolStripMenuItem In band.DropDownItems
                form.ListBox1.SelectedIndex = index
                Dim fromList = Rates()
                For Each label In RateLabels()
                    ' Blanking the labels first means a value the menu handler fails to write
                    ' shows up as a mismatch.
                    label.Text = ""
                Next
                item.PerformClick()
                Assert.Equal(fromList, Rates())
                'Each item's text shows its weight and third-class rate; each band's, its mail-delivery rate.
                Assert.StartsWith(form.ListBox1.SelectedItem & "(" & fromList(0) & "円", item.Text)
                Assert.Contains("メール便" & fromList(1) & "円", band.Text)
                index += 1
            Next
        Next
        ' Proves the menu holds exactly as many weights as the list.
        Assert.Equal(form.ListBox1.Items.Count, index)
    End Sub

    <Fact>
    Public Sub Theツール項目SetTheWindowOpacity()
        form.透過処理30ToolStripMenuItem.PerformClick()
        ' Opacity is compared to two decimal places, not exactly.
        Assert.Equal(0.3, form.Opacity, 2)
        form.透過処理60ToolStripMenuItem.PerformClick()
        Assert.Equal(0.6, form.Opacity, 2)
        form.透過処理をしないNToolStripMenuItem.PerformClick()
        Assert.Equal(1.0, form.Opacity, 2)
    End Sub

End Class

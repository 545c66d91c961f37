Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

Partial Public Class Form8
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

    ''' <summary>
    ''' Shows the saved MRSG, units and layers, and the k-value before subbase layers.
    ''' </summary>
    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OleDbConnection1.Open()

        Dim Unit As Integer
        Dim DataReader As OleDb.OleDbDataReader = UnitRD.ExecuteReader(CommandBehavior.SingleRow)
        If DataReader.Read() Then
            Unit = CType(DataReader.GetValue(0), Integer)
        End If
        DataReader.Close()

        ' Only 1 selects English. Any other value selects metric. The units come first, because
        ' the layer combos show their ranges in the units checked when they are selected.
        If Unit = 1 Then
            RadEnglish.Checked = True
            RadMetric.Checked = False
        Else
            RadEnglish.Checked = False
            RadMetric.Checked = True
            Label10.Text = "MPa"
            Label17.Text = "MPa"
            Label22.Text = "MPa"
            Label30.Text = "MPa"
            Label19.Text = "mm"
            Label20.Text = "mm"
            Label28.Text = "mm"
            Label37.Text = "MPa/m"
            lblk.Text = "MPa/m"
        End If

        ' If Results has no row 1, the designer defaults stay. CBLayers is set last: its handler
        ' enables the layers in use and clears the others.
        DataReader = ResultsRD.ExecuteReader(CommandBehavior.SingleRow)
        If DataReader.Read() Then
            txtk.Text = CType(DataReader.GetValue(0), String)
            txtMRSG.Text = CType(DataReader.GetValue(1), String)
            CBLayer1.SelectedIndex = CType(DataReader.GetValue(5), Integer)
            CBLayer2.SelectedIndex = CType(DataReader.GetValue(6), Integer)
            CBLayer3.SelectedIndex = CType(DataReader.GetValue(7), Integer)
            txtSGTHK1.Text = CType(DataReader.GetValue(2), String)
            txtSGTHK2.Text = CType(DataReader.GetValue(3), String)
            txtSGTHK3.Text = CType(DataReader.GetValue(4), String)
            txtMRSG1.Text = CType(DataReader.GetValue(12), String)
            txtMRSG2.Text = CType(DataReader.GetValue(13), String)
            txtMRSG3.Text = CType(DataReader.GetValue(14), String)
            If CType(DataReader.GetValue(8), Double) = 1 Then
                radbtnCA.Checked = True
            Else
                radbtnResMod.Checked = True
            End If
            txtCA.Text = CType(DataReader.GetValue(9), String)
            txtResMod.Text = CType(DataReader.GetValue(10), String)
            CBLayers.SelectedIndex = CType(DataReader.GetValue(11), Integer)
        End If
        DataReader.Close()

        OleDbConnection1.Close()

        ' The k-value before subbase layers, by the no-layer rule of Button1_Click: MRSG / 19.4,
        ' with a metric MRSG scaled to psi first and the k scaled back to MPa/m.
        If RadEnglish.Checked = True Then
            lblkvalue.Text = Math.Round(Double.Parse(txtMRSG.Text) / 19.4, 0).ToString
        Else
            lblkvalue.Text = Math.Round(Double.Parse(txtMRSG.Text) * 145.03263223 / 19.4 / 3.683, 1).ToString
        End If
    End Sub

End Class

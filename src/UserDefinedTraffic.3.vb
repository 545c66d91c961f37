' Writes zero into sixty numbered text boxes on the form when Button2 is clicked, in three series
' of twenty: TCS, TCT and TCTR. The handler keeps no state of its own and needs no earlier call.
' It only overwrites what the boxes show.
Partial Public Class UserDefinedTraffic
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every click of Button2 through Handles. The integer 0 is implicitly converted to the
    ''' string "0" for each Text property, which compiles only with Option Strict Off.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        txtTCS1.Text = 0
        txtTCS2.Text = 0
        txtTCS3.Text = 0
        txtTCS4.Text = 0
        txtTCS5.Text = 0
        txtTCS6.Text = 0
        txtTCS7.Text = 0
        txtTCS8.Text = 0
        txtTCS9.Text = 0
        txtTCS10.Text = 0
        txtTCS11.Text = 0
        txtTCS12.Text = 0
        txtTCS13.Text = 0
        txtTCS14.Text = 0
        txtTCS15.Text = 0
        txtTCS16.Text = 0
        txtTCS17.Text = 0
        txtTCS18.Text = 0
        txtTCS19.Text = 0
        txtTCS20.Text = 0


        ' The second series, indexes 1 to 20, is reset the same way.
        txtTCT1.Text = 0
        txtTCT2.Text = 0
        txtTCT3.Text = 0
        txtTCT4.Text = 0
        txtTCT5.Text = 0
        txtTCT6.Text = 0
        txtTCT7.Text = 0
        txtTCT8.Text = 0
        txtTCT9.Text = 0
        txtTCT10.Text = 0
        txtTCT11.Text = 0
        txtTCT12.Text = 0
        txtTCT13.Text = 0
        txtTCT14.Text = 0
        txtTCT15.Text = 0
        txtTCT16.Text = 0
        txtTCT17.Text = 0
        txtTCT18.Text = 0
        txtTCT19.Text = 0
        txtTCT20.Text = 0

        ' The third series ends the reset. The boxes are named one by one rather than reached
        ' through a collection, so a box added to any series needs its own line here.
        txtTCTR1.Text = 0
        txtTCTR2.Text = 0
        txtTCTR3.Text = 0
        txtTCTR4.Text = 0
        txtTCTR5.Text = 0
        txtTCTR6.Text = 0
        txtTCTR7.Text = 0
        txtTCTR8.Text = 0
        txtTCTR9.Text = 0
        txtTCTR10.Text = 0
        txtTCTR11.Text = 0
        txtTCTR12.Text = 0
        txtTCTR13.Text = 0
        txtTCTR14.Text = 0
        txtTCTR15.Text = 0
        txtTCTR16.Text = 0
        txtTCTR17.Text = 0
        txtTCTR18.Text = 0
        txtTCTR19.Text = 0
        txtTCTR20.Text = 0


    End Sub

End Class

Partial Class F_Pripomienka

    Private ReadOnly grPripomienky As New DevExpress.XtraGrid.GridControl
    Private ReadOnly gwPripomienky As New DevExpress.XtraGrid.Views.Grid.GridView
    Private ReadOnly btnOtvorit, btnHotovo, btn10Min, btn1Hod, btnZajtra As New DevExpress.XtraEditors.SimpleButton

End Class

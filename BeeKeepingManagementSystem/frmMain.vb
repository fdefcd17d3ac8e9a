Imports System.Data.OleDb
''' <summary>
''' Main window. It opens the other screens through their default form instances, runs the clock,
''' logs out, and backs up or restores the Access database file.
''' </summary>
Public Class frmMain
    Dim con As OleDbConnection
    Dim cmd As OleDbCommand
    Dim rdr As OleDbDataReader

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Show on a default instance brings back the same form on every click. If the user has closed
    ''' that form, a fresh instance is created with empty fields.
    ''' </summary>
    Private Sub RegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem.Click
        frmRegistration.Show()
    End Sub

    Private Sub LoginDeatilsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginDeatilsToolStripMenuItem.Click
        frmLoginDetails.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        frmAbout.Show()
    End Sub

    Private Sub CustomersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersToolStripMenuItem.Click
        frmcustomer.Show()
    End Sub

    Private Sub ProductToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductToolStripMenuItem.Click
        frmProduct_Master.Show()
    End Sub

    Private Sub ProductPricingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductPricingToolStripMenuItem.Click
        frmProductPricing.Show()
    End Sub

    '            Tools Menu Stripe:
    Private Sub NotepadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotepadToolStripMenuItem.Click
        ' Process.Start with a bare file name goes through the shell. If the program cannot be
        ' found, it throws and the message is shown here instead of crashing the window.
        Try
            Process.Start("Notepad.exe")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub CalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculatorToolStripMenuItem.Click
        Try
            Process.Start("Calc.exe")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub WordpadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordpadToolStripMenuItem.Click
        Try
            Process.Start("wordpad.exe")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub TaskManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaskManagerToolStripMenuItem.Click
        Try
            Process.Start("taskmgr.exe")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MSWordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSWordToolStripMenuItem.Click
        Try
            ' Word is not part of Windows, so on machines without it installed this always ends in
            ' the error box.
            Process.Start("Winword.exe")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SystemInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SystemInfoToolStripMenuItem.Click
        frmSystemInfo.Show()
    End Sub

    ''' <summary>
    ''' Timer1 is enabled in the designer and keeps the designer's default interval, so this runs
    ''' for as long as the window exists, even while it is hidden after logout.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Now is converted to text using the current culture, so the date format follows the
        ' Windows regional settings.
        lblDateTime.Text = Now

        ' Button1 is a 2x2 button in the corner and is hard to see. PerformClick raises its Click
        ' only while it is visible and enabled.
        Me.Button1.PerformClick()

    End Sub

    Private Sub BeekeepersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeekeepersToolStripMenuItem.Click
        frmBeeKeeper.Show()
    End Sub

    Private Sub CustomersToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersToolStripMenuItem2.Click
        frmCustomerRecord1.Show()
    End Sub

    Private Sub BeekeepersToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeekeepersToolStripMenuItem2.Click
        frmBeekeeperRecord.Show()
    End Sub

    Private Sub AviaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AviaryToolStripMenuItem.Click
        frmApiary.Show()
    End Sub

    Private Sub ApiaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApiaryToolStripMenuItem.Click
        frmApiaryRecord1.Show()
    End Sub


    Private Sub HiveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmHive.Show()
    End Sub
  
    Private Sub HiveToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HiveToolStripMenuItem1.Click
        frmHiveRecord1.Show()
    End Sub

    ''' <summary>
    ''' The icon bar and the menu bar both open the same default instances. Showing a form from
    ''' either place affects both.
    ''' </summary>
    Private Sub RegistrationToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem1.Click
        frmRegistration.Show()
    End Sub

    Private Sub BeekeepersToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeekeepersToolStripMenuItem1.Click
        frmBeeKeeper.Show()
    End Sub

    Private Sub CustomersToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersToolStripMenuItem1.Click
        frmcustomer.Show()
       
    End Sub

    Private Sub HiveToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HiveToolStripMenuItem.Click
        frmHive.Show()
    End Sub

    Private Sub GeneralToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralToolStripMenuItem.Click
        frmInsp_General.Show()
    End Sub

    Private Sub GeneralToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GeneralToolStripMenuItem1.Click
        frmGeneralInspectionRecord.Show()
    End Sub

    Private Sub HarvestToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HarvestToolStripMenuItem1.Click
        frmHarvest.Show()
    End Sub


    Private Sub HarvestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HarvestToolStripMenuItem.Click
        frmHarvestRecord1.Show()
    End Sub


    Private Sub HiveConditionToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HiveConditionToolStripMenuItem1.Click
        frmHiveConditionRecord1.Show()
    End Sub


    Private Sub HiveConditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HiveConditionToolStripMenuItem.Click
        frmInsp_HiveCondition.Show()
    End Sub

    Private Sub LogoutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutToolStripMenuItem.Click
        ' Logout only hides forms, so each default instance keeps its typed data for the next
        ' login. Any new form must be added to this list, or it stays open across users.
        Me.Hide()
        frmProduct_Master.Hide()


        frmLoginDetails.Hide()
        frmAbout.Hide()
        frmSystemInfo.Hide()
        
        frmProductPricing.Hide()
        frmProductRecord.Hide()
        frmApiary.Hide()
        frmApiaryRecord.Hide()
        frmApiaryRecord1.Hide()
        frmHarvest.Hide()
        frmHarvestRecord.Hide()
        frmHarvestRecord1.Hide()
        frmHive.Hide()
        frmHiveConditionRecord.Hide()
        frmHiveConditionRecord1.Hide()
        frmHiveRecord.Hide()
        frmHiveRecord1.Hide()

        frmcustomer.Hide()
        frmCustomerRecord.Hide()
        frmCustomerRecord1.Hide()
        frmCustomerRecord2.Hide()
        frmBeeKeeper.Hide()
        frmBeekeeperRecord.Hide()
        frmInsp_General.Hide()
        frmInsp_HiveCondition.Hide()
        frmSales.Hide()
        frmSalesRecord.Hide()
        frmSalesRecord1.Hide()
        frmStock.Hide()
        frmGeneralInspectionRecord.Hide()
        frmRegistration.Hide()

        frmEquipmentPricing.Hide()
        frmEquipmentsStock.Hide()
        frmequiProductRecord.Hide()
        frmEquiSales.Hide()
        frmCustomerRecord3.Hide()
        frmequiSalesRecord1.Hide()
        frmequiSalesRecord.Hide()

        ' Clearing the previous credentials must happen before the login form is shown again.
        frmLogin.txtUsername.Text = ""
        frmLogin.txtPassword.Text = ""
        frmLogin.ProgressBar1.Visible = False
        frmLogin.txtUsername.Focus()
        frmLogin.Show()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

    End Sub

    'Equipments Menu Stripe

    Private Sub EquipmentsPricingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipmentsPricingToolStripMenuItem.Click
        frmEquipmentPricing.Show()
    End Sub

    Private Sub HoneyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoneyToolStripMenuItem.Click
        frmStock.Show()
    End Sub

    Private Sub EquipmentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipmentsToolStripMenuItem.Click
        frmEquipmentsStock.Show()
    End Sub

    Private Sub HoneyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoneyToolStripMenuItem1.Click
        frmSales.Show()
       
    End Sub

    Private Sub EquipmentsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipmentsToolStripMenuItem1.Click
        frmEquiSales.Show()
    End Sub

    Private Sub HoneyToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoneyToolStripMenuItem3.Click
        frmStock.Show()
    End Sub

    Private Sub EquipmentsToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipmentsToolStripMenuItem3.Click
        frmEquipmentsStock.Show()
    End Sub

    Private Sub HoneyToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoneyToolStripMenuItem2.Click
        frmSales.Show()
       
    End Sub

    Private Sub EquipmentsToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipmentsToolStripMenuItem2.Click
        frmEquiSales.Show()
    End Sub

    Private Sub HoneyToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoneyToolStripMenuItem4.Click
        frmSalesRecord1.Show()
    End Sub

    Private Sub EquipmentsToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EquipmentsToolStripMenuItem4.Click
        frmequiSalesRecord1.Show()
    End Sub

    ''' <summary>
    ''' End stops the process at once, including the hidden login form and any other open forms.
    ''' Their closing events do not run.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    Private Sub BackupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackupToolStripMenuItem.Click
        Dim FL As New SaveFileDialog
        FL.DefaultExt = "*.accdb"
        FL.Filter = "ACCESS DB|*.accdb|All File|*"

        If FL.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Access keeps its database file open while a connection is open. Closing the
            ' connection first lets the copy read a consistent file.
            If con IsNot Nothing Then con.Close()
            ' The database must sit next to the executable under this exact name. Overwrite is
            ' True, so picking an existing file replaces it without a further prompt.
            Try
                IO.File.Copy(Application.StartupPath + "\BKS_DB.accdb", FL.FileName, True)
            Catch ex As Exception
                ' A missing or locked database, or a target that can't be written, is reported
                ' here and the connection is reopened all the same.
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            If con IsNot Nothing Then con.Open()

        End If

    End Sub

    Private Sub RestoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RestoreToolStripMenuItem.Click
        Dim FL As New OpenFileDialog
        FL.DefaultExt = "*.accdb"
        FL.Filter = "ACCESS DB|*.accdb|All File|*"

        If FL.ShowDialog = Windows.Forms.DialogResult.OK Then
            If con IsNot Nothing Then con.Close()
            ' This replaces the live database with the chosen file, whatever its extension.
            ' Overwrite is True, and the current data is lost unless it was backed up first.
            Try
                IO.File.Copy(FL.FileName, Application.StartupPath + "\BKS_DB.accdb", True)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            ' The Load handler is called with no sender or event args, so anything added to it
            ' must not rely on them.
            frmMain_Load(Nothing, Nothing)
        End If

    End Sub

End Class

Partial Class FrmSlaveFreddoB
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSlaveFreddoB))
        '
        'FullCtr73E
        '
        Me.FullCtr73E.TabIndex = 389
        Me.FullCtr73E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label223
        '
        Me.Label223.AutoEllipsis = True
        Me.Label223.Location = New System.Drawing.Point(7, 37)
        Me.Label223.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(77, 13)
        Me.Label223.TabIndex = 11
        Me.Label223.Tag = "21"
        Me.Label223.Text = "Settore xx"
        '
        'FullCtr72E
        '
        Me.FullCtr72E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr72E.DecimalPlaces = 1
        Me.FullCtr72E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr72E.Location = New System.Drawing.Point(616, 165)
        Me.FullCtr72E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr72E.Name = "FullCtr72E"
        Me.FullCtr72E.ReadOnly = True
        Me.FullCtr72E.ShowTextValue = Nothing
        Me.FullCtr72E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr72E.TabIndex = 391
        Me.FullCtr72E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FullCtr71E
        '
        Me.FullCtr71E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr71E.DecimalPlaces = 1
        Me.FullCtr71E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr71E.Location = New System.Drawing.Point(616, 144)
        Me.FullCtr71E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr71E.Name = "FullCtr71E"
        Me.FullCtr71E.ReadOnly = True
        Me.FullCtr71E.ShowTextValue = Nothing
        Me.FullCtr71E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr71E.TabIndex = 393
        Me.FullCtr71E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label224
        '
        Me.Label224.AutoEllipsis = True
        Me.Label224.Location = New System.Drawing.Point(7, 205)
        Me.Label224.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(77, 13)
        Me.Label224.TabIndex = 19
        Me.Label224.Tag = "21"
        Me.Label224.Text = "Settore xx"
        '
        'FullCtr70E
        '
        Me.FullCtr70E.BackColor = System.Drawing.SystemColors.Window
        Me.FullCtr70E.DecimalPlaces = 1
        Me.FullCtr70E.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.FullCtr70E.Location = New System.Drawing.Point(616, 123)
        Me.FullCtr70E.Maximum = New Decimal(New Integer() {7, 0, 0, 65536})
        Me.FullCtr70E.Name = "FullCtr70E"
        Me.FullCtr70E.ReadOnly = True
        Me.FullCtr70E.ShowTextValue = Nothing
        Me.FullCtr70E.Size = New System.Drawing.Size(46, 20)
        Me.FullCtr70E.TabIndex = 395
        Me.FullCtr70E.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Timer2
        '
        Me.Timer2.Interval = 5000
        '
        'FrmSlaveFreddoB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(730, 510)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmSlaveFreddoB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "1"
        Me.Text = "FrmSlaveFreddoB"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.FullCtr82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.FullCtr10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr70, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.FullCtr70s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr71s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr72s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr73s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr74s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr75s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr76s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr77s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr78s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr79s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr60s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr61s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr62s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr63s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr64s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr65s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr66s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr67s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr68s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr69s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr50s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr51s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr52s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr53s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr54s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr55s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr56s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr57s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr58s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr59s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr40s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr41s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr42s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr43s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr44s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr45s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr46s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr47s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr48s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr49s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr30s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr31s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr32s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr33s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr34s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr35s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr36s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr37s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr38s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr39s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr20s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr21s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr22s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr23s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr24s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr25s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr26s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr27s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr28s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr29s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr19s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr18s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr17s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr16s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr15s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr14s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr13s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr12s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr11s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr10s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr81s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr80s, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.FullCtr10E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr11E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr12E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr13E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr14E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr15E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr16E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr17E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr18E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr19E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr29E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr28E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr27E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr26E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr25E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr24E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr23E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr22E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr21E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr20E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr39E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr38E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr37E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr36E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr35E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr34E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr33E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr32E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr31E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr30E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr49E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr48E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr47E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr46E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr45E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr44E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr43E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr42E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr41E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr40E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr59E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr58E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr57E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr56E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr55E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr54E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr53E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr52E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr51E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr50E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr69E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr68E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr67E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr66E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr65E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr64E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr63E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr62E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr61E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr60E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr79E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr78E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr77E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr76E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr75E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr74E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr73E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr72E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr71E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FullCtr70E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LicenseForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents About1 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Licensebtn As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LicenseForm))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.About1 = New System.Windows.Forms.Label
        Me.Licensebtn = New System.Windows.Forms.Button
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(112, 184)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'About1
        '
        Me.About1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.About1.Location = New System.Drawing.Point(152, 16)
        Me.About1.Name = "About1"
        Me.About1.Size = New System.Drawing.Size(384, 23)
        Me.About1.TabIndex = 9
        Me.About1.Text = "PC Prayer Reminder License Agreement"
        '
        'Licensebtn
        '
        Me.Licensebtn.Location = New System.Drawing.Point(24, 256)
        Me.Licensebtn.Name = "Licensebtn"
        Me.Licensebtn.TabIndex = 8
        Me.Licensebtn.Text = "OK"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(136, 56)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(424, 312)
        Me.RichTextBox1.TabIndex = 10
        Me.RichTextBox1.Text = "PC Prayer Reminder License Agreement" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "PC Prayer Reminder is a project of Bluefield Works as a ministry to Christians worldwide and is not for sale nor can it be distributed for profit." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The copyright holder and developer of the software, Bluefield Works and John Sample retain all rights and ownership of the software, including code source and images in the application. This software is copyrighted." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "PLEASE READ THIS AGREEMENT (THE ""AGREEMENT"") CAREFULLY BEFORE UPGRADING, COPYING, INSTALLING, OR USING THIS SOFTWARE." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "WHEREAS, Bluefield Works is the developer of this Software product, namely ""PC Prayer Reminder"" (and other names, including: ""PC Pray"". etc.), and" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "WHEREAS, the individual or entity using this product (""User"") desires to use this product," & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "NOW, THEREFORE, in consideration of the mutual covenants and promises contained herein, and for good and valuable consideration, Bluefield Works and User agree that the foregoing recitals are true and correct, and agree as follows:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "1) PC Prayer Reminder, created and developed by Bluefield Works is available for use without payment of licensing fees. The software is licensed for use on unlimited machines. You may share the application with others, as long as no fee is charged for its distribution (except as noted in item 2)" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "2) Distribution of the software is encouraged. However, no media fees may be charged for distribution of this software without express written consent from Bluefield Works. Ministries must also obtain a written consent to distribute the software, including distribution where a request for donation is made. Any violation of the approval process will be prosecuted, with request for fines, restitution, and any other legal recourse. Distribution to anyone else, where no financial remuneration is requested is encouraged. In other words, share PC Prayer Reminder with friends, colleagues, or ministry supporters (as long as no charge or request for support is made, except as noted in this item). User may distribute the Software to third-parties only where such third-parties are aware of, and agree to be bound by, the terms and conditions contained in this Agreement. Such distribution shall include all files associated with the Software." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "3) As no license fee or sale of the software is made. the ""right"" is for the User to use the Software pursuant to the terms and conditions defined in this license. The absence of a license fee shall in no way be an indication of a willingness or desire on the part of Bluefield Works to place the Software (PC Prayer Reminder) in the public domain. Bluefield Works retains all intellectual property and ownership rights in the PC Prayer Reminder software. In other words, the copyright and all rights and ownership of the software remain the property of Bluefield Works and John Sample, including his wife, Jane Sample, and his heirs or estate." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "4) Use of this Software consists of acceptance of this Agreement and all its terms and conditions. Installing to any device or system is considered the User’s acceptance of the Agreement." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "5) User may use the Software on an unlimited number of computers. Corporations or other commercial or non-commercial organizations are asked to submit a letter/Email to Bluefield Works to advise of the use of the Software and the approximate number of units to which Software will be installed." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "6) User may only use the Software in accordance with its intended use." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "7) The Software may not be used to support any third party product without the express written consent of Bluefield Works or John Sample" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "8) User may not modify the Software, any accompanying documentation, or any file utilized in the delivery or distribution of the Software or any accompanying documentation, without the express written consent of Bluefield Works or John Sample." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "9) User may not reverse engineer, decompile, nor take any other steps consistent with an attempt to reveal any confidential, trade secret, or other non-public information associated with the Software. Further, User may not assist any other party attempting to reverse engineer, decompile, nor take any other steps consistent with an attempt to reveal any confidential, trade secret, or other non-public information associated with the Software. Should User become aware of any activity in violation of this term, whether or not under User’s control or authorization, User will inform Bluefield Works or John Sample in terminating such activity and protecting its threatened rights." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "10) User may not sell, rent, lease, or otherwise charge for the distribution, installation, copying, or storage of the Software, without written consent, as discussed in item 2." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "11) The terms and conditions of this Agreement shall remain effective until this Agreement is terminated. Termination may be affected as follows:" & Global.Microsoft.VisualBasic.ChrW(10) & _
            " a) Termination by User. User may terminate this Agreement at any time by destroying all copies of the Software, as indicated below." & Global.Microsoft.VisualBasic.ChrW(10) & _
            " b) Termination by Bluefield Works or John Sample." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "12) Bluefield Works or John Sample may terminate this Agreement at any point upon notice to User if user, in Bluefield Works or John Sample’s sole discretion, is in breach of any of the terms and conditions contained herein, and fails to remedy such breach within a reasonable period, but in no event more than ten (10) days, following receipt of such notice. Upon termination of this Agreement, User shall return, delete, or destroy all copies of the Software, or any portion of the Software, remaining in User’s possession or under User’s control, including all distribution media containing distributable copies of all or any portion of the software." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "13) Bluefield Works and John Sample, and his wife, Jane Sample, and heirs own the Software under copyright, trade secret and all other laws that may apply. All product names, designs, and logos associated with the Software are trademarks of Bluefield Works. The source code of the Software and all information regarding the design, structure, or internal operation of the Software are valuable trade secrets of Bluefield Works and John Sample provided however, that ""Confidential Information"" shall not include information which otherwise would be Confidential Information to the extent that such information was publicly known or otherwise known to User previously to the time of disclosure, which subsequently became known through no act or omission by User, or which otherwise became known to User other than through disclosure by Bluefield Works without violation of any party's obligations to Bluefield Works. User shall not sell, transfer, publish, disclose, display or otherwise permit access to any Confidential Information by any third party, nor use any of the Confidential Information, except strictly as part of the Software in the form originally distributed by Bluefield Works." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Disclaimer of Warranty" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The software and related documentation are provided ""as is"", without warranty of any kind. Bluefield Works Ltd., John Sample, or any other person or entity involved in the creation, production, or delivery of the Software disclaims all warranties, express or implied, including, but not limited to, the implied warranties of design, merchantability, fitness for a particular purpose. Bluefield Works Ltd., John Sample, or any other person or entity involved in the creation, production, or delivery of the Software does not warrant that the functions contained in the software or documentation will meet User’s requirements, or that the operation of the software will be error-free, complete, or that defects in the software or documentation will be corrected." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Limitation of Liability" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Under no circumstances shall Bluefield Works Ltd., John Sample, nor any other person or entity involved in the creation, production, or delivery of the Software be liable for any lost revenue or profits or any incidental, indirect, special, punitive, or consequential damages that result from the use or inability to use Software, including security related issues. In no event shall Bluefield Works Ltd., John Sample, or any other person or entity involved in the creation, production, or delivery of the Software have any liability to User for damages, losses, and causes of action, whether in contract, tort or otherwise, that exceed the amount paid for the software (no fee is charged). Any allowable distribution cost is excluded as any allowable fee of this nature is not paid to Bluefield Works Ltd., John Sample, nor any other person or entity involved in the creation, production, or delivery of the Software. " & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "The Software is not fault-tolerant and is not designed, manufactured or intended for use on equipment or software running in hazardous environments requiring fail-safe performance, including but not limited to the operation of nuclear facilities, aircraft navigation or communication systems, air traffic control, direct life support machines, or weapons systems, in which the failure of the Software could contribute to death, personal injury, or severe physical or environmental damage (""High Risk Activities""). Bluefield Works Ltd., John Sample, nor any other person or entity involved in the creation, production, or delivery of the Software, SPECIFICALLY DISCLAIM ANY EXPRESS OR IMPLIED WARRANTY OF FITNESS OF THE SOFTWARE FOR HIGH RISK ACTIVITIES. TERABYTE DOES NOT AUTHORIZE USE OF THE SOFTWARE FOR ANY HIGH RISK ACTIVITY. USER AGREES TO DEFEND AND INDEMNIFY TERABYTE, AND HOLD TERABYTE HARMLESS, FROM AND AGAINST ANY AND ALL CLAIMS, ACTIONS, LOSSES, COSTS JUDGMENTS AND DAMAGES OF ANY KIND IN CONNECTION WITH USE IN RELATION TO ANY HIGH RISK ACTIVITY OF ANY COPY OF THE SOFTWARE RELATING TO THIS LICENSE." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "ENTIRE AGREEMENT. This Agreement constitutes the entire agreement between User and Bluefield Works and John Sample in regard to the subject matter herein, and supersedes all previous and contemporaneous agreements, proposals and communications, written or oral between the parties. No amendment of this Agreement shall be effective unless in writing and signed by duly authorized representatives of both parties." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "NON-WAIVER. Waiver by Bluefield Works and John Sample of any violation of any provision of this License shall not be deemed to waive any further or future violation of the same or any other provision." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "LAW AND JURISDICTION. This License and any dispute relating to the Software or to this License shall be governed by the laws of the United States and the laws of the State of Arizona, without regard to U.S. or Arizona choice of law rules. User agrees and consents that jurisdiction and proper venue for all claims, actions and proceedings of any kind relating to Bluefield Works or the matters in this License shall be exclusively in courts located in Tucson, Arizona. If a court with the necessary subject matter jurisdiction over a given matter cannot be found in Arizona, then jurisdiction for that matter shall be exclusively in a court with the proper jurisdiction as close to Arizona as possible." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "SEVERABILITY. If any part or provision of this License is held to be unenforceable for any purpose, including but not limited to public policy grounds, then both parties agree that the remainder of the License shall be fully enforceable as if the unenforceable part or provision never existed." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "NON-ASSIGNMENT. User may not assign this License without the prior written consent of Bluefield Works or John Sample" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "HEIRS AND ASSIGNS. This Agreement shall be binding on and shall inure to the benefit of the heirs, executors, administrators, successors and assigns of the parties hereto, but nothing in this paragraph shall be construed as a consent by TeraByte to any assignment of this agreement except as provided hereinabove." & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Copyright 1990, 2005 - Bluefield Works & John Sample" & Global.Microsoft.VisualBasic.ChrW(10) & "All Rights Reserved" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'LicenseForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(576, 406)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.Licensebtn)
        Me.Controls.Add(Me.About1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Name = "LicenseForm"
        Me.Text = "LicenseForm"
        Me.ResumeLayout(False)

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"January 09", "Abel Bellamy"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"January 12", "Agnes Ashby"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"January 17", "Alvin Bellamy"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"January 19", "Amos Corwin"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"January 21", "Arlo Dalton"}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"January 30", "Blaine Everly"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"January 30", "Blaine Fairbanks"}, -1)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 01", "Bonnie Garland"}, -1)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 01", "Boris Hollis"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 04", "Calvin Ingram"}, -1)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 04", "Celia Fern Jessup"}, -1)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 09", "Cecil Ingram"}, -1)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 09", "Cora Everly"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 09", "Curtis Ingram"}, -1)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 11", "Dale P Jessup"}, -1)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 12", "Delia Bellamy"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 16", "Dora Norwood"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 17", "Edith Joan Kimball"}, -1)
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 17", "Dexter Homer Lowell"}, -1)
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 17", "Doyle Garland"}, -1)
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 17", "Ethel Jessup"}, -1)
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 18", "Dexter Merritt"}, -1, System.Drawing.Color.Empty, System.Drawing.Color.Empty, New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte)))
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 18", "Elmer Glenn Ingram"}, -1)
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 20", "Esther Louise Merritt"}, -1)
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 21", "Elton Hollis"}, -1)
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 23", "Emmett Ira Oakley"}, -1)
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 23", "Ernest Gideon Oakley"}, -1)
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 26", "Edna Fern Everly"}, -1)
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 26", "Felix Bellamy"}, -1)
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 27", "Flora Gladys Ashby Prescott"}, -1)
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"February 28", "Floyd Quimby"}, -1)
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 01", "Dexter Lowell"}, -1)
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 01", "Gail Lowell"}, -1)
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 02", "Greta Radford"}, -1)
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 02", "Hazel Dalton"}, -1)
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 06", "Herbert Merritt"}, -1)
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 08", "Gordon Everly"}, -1)
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 09", "Gerald Garland"}, -1)
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 11", "Hope Hollis"}, -1)
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 13", "Ivan Jessup"}, -1)
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 13", "Ida Sheffield"}, -1)
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 14", "Jasper Ingram"}, -1)
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 15", "Jerome Ingram"}, -1)
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 18", "Joel Sheffield"}, -1)
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 22", "Irma Kimball"}, -1)
        Dim ListViewItem46 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 22", "Skip Everly"}, -1)
        Dim ListViewItem47 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 24", "June Radford"}, -1)
        Dim ListViewItem48 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 25", "Karl Quimby"}, -1)
        Dim ListViewItem49 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 25", "Keith Thornton"}, -1)
        Dim ListViewItem50 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 29", "Lana Bellamy"}, -1)
        Dim ListViewItem51 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 31", "Leon Radford"}, -1)
        Dim ListViewItem52 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 31", "Lena Mavis Underhill"}, -1)
        Dim ListViewItem53 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"March 31", "Lois Bellamy"}, -1)
        Dim ListViewItem54 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 04", "Leroy Everly"}, -1)
        Dim ListViewItem55 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 06", "Irma S Vance"}, -1)
        Dim ListViewItem56 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 06", "Lloyd Whitcomb"}, -1)
        Dim ListViewItem57 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 08", "Lyle Marcus Yardley"}, -1)
        Dim ListViewItem58 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 11", "Lorna Radford"}, -1)
        Dim ListViewItem59 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 12", "Mabel Ainsworth"}, -1)
        Dim ListViewItem60 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 16", "Mona Oakley"}, -1)
        Dim ListViewItem61 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 17", "Myrtle Thornton"}, -1)
        Dim ListViewItem62 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 20", "Marvin Garland"}, -1)
        Dim ListViewItem63 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 23", "Delia Blakely"}, -1)
        Dim ListViewItem64 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 27", "Jasper Carver"}, -1)
        Dim ListViewItem65 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 28", "Nadia Everly"}, -1)
        Dim ListViewItem66 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"April 29", "Nell Opal Dunmore"}, -1)
        Dim ListViewItem67 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 02", "Milo Ellison"}, -1)
        Dim ListViewItem68 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 02", "Neil Fenwick"}, -1)
        Dim ListViewItem69 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 03", "Nina Kimball"}, -1)
        Dim ListViewItem70 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 03", "Doyle Prescott"}, -1)
        Dim ListViewItem71 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 08", "Noel Quimby"}, -1)
        Dim ListViewItem72 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 08", "Nora Bellamy"}, -1)
        Dim ListViewItem73 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 11", "Pearl Lowell"}, -1)
        Dim ListViewItem74 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 12", "Phoebe Bellamy"}, -1)
        Dim ListViewItem75 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 13", "Reba Gilmore"}, -1)
        Dim ListViewItem76 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 15", "Rhoda Ashby"}, -1)
        Dim ListViewItem77 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 15", "Calvin Halsey"}, -1)
        Dim ListViewItem78 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 16", "Rita Bellamy"}, -1)
        Dim ListViewItem79 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 19", "Ruth Iverson"}, -1)
        Dim ListViewItem80 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 24", "Rufus Ingram"}, -1)
        Dim ListViewItem81 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 26", "Ralph Jarvis"}, -1)
        Dim ListViewItem82 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 27", "Sadie Gilmore Quimby"}, -1)
        Dim ListViewItem83 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 28", "Stella Kingsley"}, -1)
        Dim ListViewItem84 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"May 31", "Silas Jessup"}, -1)
        Dim ListViewItem85 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 02", "Stuart Lockhart"}, -1)
        Dim ListViewItem86 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 06", "Sybil Thea Mansfield"}, -1)
        Dim ListViewItem87 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 07", "Tobias Roland Fenwick"}, -1)
        Dim ListViewItem88 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 16", "Ursula Ingram"}, -1)
        Dim ListViewItem89 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 17", "Troy Bellamy"}, -1)
        Dim ListViewItem90 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 18", "Vera Nash"}, -1)
        Dim ListViewItem91 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 18", "Vernon Wade (Bubba) Ogden"}, -1)
        Dim ListViewItem92 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 19", "Viola Merritt"}, -1)
        Dim ListViewItem93 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 22", "Ivan Garland"}, -1)
        Dim ListViewItem94 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 22", "Wanda (Nana) Pemberton"}, -1)
        Dim ListViewItem95 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 22", "Warren/Willa Oakley"}, -1)
        Dim ListViewItem96 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 25", "Yvonne Quinlan"}, -1)
        Dim ListViewItem97 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 25", "Zelda Ashby"}, -1)
        Dim ListViewItem98 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 28", "Zane Ingram"}, -1)
        Dim ListViewItem99 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"June 30", "Alma Jessup"}, -1)
        Dim ListViewItem100 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 02", "Cyrus Hollis"}, -1)
        Dim ListViewItem101 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 02", "Dwight Rowan"}, -1)
        Dim ListViewItem102 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 03", "Harvey Hollis"}, -1)
        Dim ListViewItem103 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 04", "Eloise M Bellamy"}, -1)
        Dim ListViewItem104 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 08", "Kurt Oakley"}, -1)
        Dim ListViewItem105 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 11", "Floyd/FJ Carver"}, -1)
        Dim ListViewItem106 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 16", "Fiona Bellamy"}, -1)
        Dim ListViewItem107 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 17", "Ivo Nash"}, -1)
        Dim ListViewItem108 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 19", "Gwen Kimball"}, -1)
        Dim ListViewItem109 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 23", "Uncle Jethro"}, -1)
        Dim ListViewItem110 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 25", "Jolene Hollis"}, -1)
        Dim ListViewItem111 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 27", "Eloise Prescott"}, -1)
        Dim ListViewItem112 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 28", "Leona Kitty Stanton"}, -1)
        Dim ListViewItem113 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 30", "Lucille Bellamy"}, -1)
        Dim ListViewItem114 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 30", "Jethro Bellamy"}, -1)
        Dim ListViewItem115 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 30", "Elton Stanton"}, -1)
        Dim ListViewItem116 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 30", "Maxine Everly"}, -1)
        Dim ListViewItem117 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"July 31", "Nadine Tolliver"}, -1)
        Dim ListViewItem118 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 04", "Nolan Upton"}, -1)
        Dim ListViewItem119 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 05", "Orville Bellamy"}, -1)
        Dim ListViewItem120 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 05", "Quincy Sheffield"}, -1)
        Dim ListViewItem121 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 08", "Odette Bellamy"}, -1)
        Dim ListViewItem122 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 09", "Rex Jarvis"}, -1)
        Dim ListViewItem123 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 13", "Roscoe Bellamy"}, -1)
        Dim ListViewItem124 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 16", "Selma Ellison"}, -1)
        Dim ListViewItem125 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 17", "Sterling Oakley"}, -1)
        Dim ListViewItem126 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 18", "Thad Carver"}, -1)
        Dim ListViewItem127 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 21", "Elton Vaughn"}, -1)
        Dim ListViewItem128 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 22", "Irma Winslow"}, -1)
        Dim ListViewItem129 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 23", "Trudy Quinlan"}, -1)
        Dim ListViewItem130 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 23", "Una Stanton"}, -1)
        Dim ListViewItem131 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 25", "Velma Hollis"}, -1)
        Dim ListViewItem132 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 26", "Gus Thornton"}, -1)
        Dim ListViewItem133 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 26", "Winifred Mavis Quinlan"}, -1)
        Dim ListViewItem134 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 29", "Sterling Yates"}, -1)
        Dim ListViewItem135 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"August 31", "Fern Garland"}, -1)
        Dim ListViewItem136 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 01", "Walt Quinlan"}, -1)
        Dim ListViewItem137 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 04", "Xavier Bellamy"}, -1)
        Dim ListViewItem138 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 04", "Xavier Basil Underhill"}, -1)
        Dim ListViewItem139 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 04", "Clyde Stanton"}, -1)
        Dim ListViewItem140 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 07", "Virgil Abbott"}, -1)
        Dim ListViewItem141 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 07", "Ida Brennan"}, -1)
        Dim ListViewItem142 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 15", "Daisy Lockhart"}, -1)
        Dim ListViewItem143 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 17", "Eldon Lowell"}, -1)
        Dim ListViewItem144 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 20", "Merle Thornton"}, -1)
        Dim ListViewItem145 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 26", "Freda Calloway"}, -1)
        Dim ListViewItem146 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 26", "Rita Kingsley"}, -1)
        Dim ListViewItem147 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 26", "Hattie Dempsey"}, -1)
        Dim ListViewItem148 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"September 27", "Polly Jarvis"}, -1)
        Dim ListViewItem149 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 03", "Winifred Bellamy"}, -1)
        Dim ListViewItem150 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 04", "Blaine Gideon Everly"}, -1)
        Dim ListViewItem151 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 05", "Kermit Dempsey"}, -1)
        Dim ListViewItem152 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 05", "Ulric Easton"}, -1)
        Dim ListViewItem153 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 09", "Wilbur Stanton"}, -1)
        Dim ListViewItem154 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 10", "Inez Forsythe Hollis"}, -1)
        Dim ListViewItem155 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 12", "Josie Lockhart"}, -1)
        Dim ListViewItem156 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 13", "Loretta Everly"}, -1)
        Dim ListViewItem157 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 14", "Sheldon Gaines"}, -1)
        Dim ListViewItem158 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 14", "Rudy Kimball"}, -1)
        Dim ListViewItem159 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 16", "Bernice Carver"}, -1)
        Dim ListViewItem160 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 16", "Cleo Jessup"}, -1)
        Dim ListViewItem161 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 17", "Lonnie Kimball"}, -1)
        Dim ListViewItem162 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 17", "Mina Ellis Hollis"}, -1)
        Dim ListViewItem163 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 19", "Pablo Harlow"}, -1)
        Dim ListViewItem164 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 19", "Lucas Oakley"}, -1)
        Dim ListViewItem165 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 19", "Priscilla Jean Stanton"}, -1)
        Dim ListViewItem166 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 22", "Queenie Lowell"}, -1)
        Dim ListViewItem167 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 24", "Rosalind Whitcomb"}, -1)
        Dim ListViewItem168 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 24", "Kit Gaines"}, -1)
        Dim ListViewItem169 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 25", "Cora Ashby"}, -1)
        Dim ListViewItem170 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 26", "Dennis Ross Prescott"}, -1)
        Dim ListViewItem171 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 29", "Hank Underhill"}, -1)
        Dim ListViewItem172 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"October 31", "Daisy Sheffield"}, -1)
        Dim ListViewItem173 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 07", "Frances Lockhart"}, -1)
        Dim ListViewItem174 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 07", "Nan Vance"}, -1)
        Dim ListViewItem175 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 11", "Morton L Quinlan"}, -1)
        Dim ListViewItem176 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 11", "Vince Hollis"}, -1)
        Dim ListViewItem177 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 12", "Wendell Vaughn"}, -1)
        Dim ListViewItem178 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 13", "Ambrose Ashby"}, -1)
        Dim ListViewItem179 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 14", "Harriet Whitcomb"}, -1)
        Dim ListViewItem180 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 18", "Birdie Bellamy"}, -1)
        Dim ListViewItem181 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 18", "Roland K Bellamy"}, -1)
        Dim ListViewItem182 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 20", "Cornelius Irwin"}, -1)
        Dim ListViewItem183 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 22", "Georgia Merritt"}, -1)
        Dim ListViewItem184 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 23", "Imogen Gaines"}, -1)
        Dim ListViewItem185 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 26", "Benedict Ashby"}, -1)
        Dim ListViewItem186 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 26", "Maude Olive Prescott"}, -1)
        Dim ListViewItem187 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 28", "Porter Hugh Quinlan"}, -1)
        Dim ListViewItem188 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"November 28", "Rosalie Kimball"}, -1)
        Dim ListViewItem189 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 01", "Tamsin Ingram"}, -1)
        Dim ListViewItem190 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 01", "Yolanda Merritt"}, -1)
        Dim ListViewItem191 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 02", "Gail Doris Ashby Irwin"}, -1)
        Dim ListViewItem192 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 05", "Dennis Sheffield"}, -1)
        Dim ListViewItem193 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 06", "Delia Oakley"}, -1)
        Dim ListViewItem194 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 06", "Melva Underhill"}, -1)
        Dim ListViewItem195 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 07", "Elsie Thornton"}, -1)
        Dim ListViewItem196 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 08", "Murray Radford"}, -1)
        Dim ListViewItem197 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 09", "Nettie Thornton"}, -1)
        Dim ListViewItem198 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 09", "Wilma Oakley"}, -1)
        Dim ListViewItem199 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 11", "Kurt Easton"}, -1)
        Dim ListViewItem200 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 12", "Millie Jarvis"}, -1)
        Dim ListViewItem201 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 12", "Paloma Ingram"}, -1)
        Dim ListViewItem202 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 13", "Zora Quimby"}, -1)
        Dim ListViewItem203 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 14", "Winona Grace Underhill"}, -1)
        Dim ListViewItem204 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 14", "Wendell Vince Jessup"}, -1)
        Dim ListViewItem205 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 14", "Eli Vaughn"}, -1)
        Dim ListViewItem206 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 16", "Lorena Jarvis"}, -1)
        Dim ListViewItem207 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 17", "Caspar Jennings"}, -1)
        Dim ListViewItem208 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 18", "Newt Nash"}, -1)
        Dim ListViewItem209 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 20", "Thad Benedict Prescott"}, -1)
        Dim ListViewItem210 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 24", "Vera Bellamy"}, -1)
        Dim ListViewItem211 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 24", "Ward Gaines"}, -1)
        Dim ListViewItem212 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 27", "Shelby Stanton"}, -1)
        Dim ListViewItem213 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 27", "Dottie Kessler"}, -1)
        Dim ListViewItem214 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 27", "Kurt Iverson"}, -1)
        Dim ListViewItem215 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"December 28", "Wade Quentin Bellamy"}, -1)
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Col1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Col2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.LblDate = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Col1, Me.Col2})
        Me.ListView1.HideSelection = False
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34, ListViewItem35, ListViewItem36, ListViewItem37, ListViewItem38, ListViewItem39, ListViewItem40, ListViewItem41, ListViewItem42, ListViewItem43, ListViewItem44, ListViewItem45, ListViewItem46, ListViewItem47, ListViewItem48, ListViewItem49, ListViewItem50, ListViewItem51, ListViewItem52, ListViewItem53, ListViewItem54, ListViewItem55, ListViewItem56, ListViewItem57, ListViewItem58, ListViewItem59, ListViewItem60, ListViewItem61, ListViewItem62, ListViewItem63, ListViewItem64, ListViewItem65, ListViewItem66, ListViewItem67, ListViewItem68, ListViewItem69, ListViewItem70, ListViewItem71, ListViewItem72, ListViewItem73, ListViewItem74, ListViewItem75, ListViewItem76, ListViewItem77, ListViewItem78, ListViewItem79, ListViewItem80, ListViewItem81, ListViewItem82, ListViewItem83, ListViewItem84, ListViewItem85, ListViewItem86, ListViewItem87, ListViewItem88, ListViewItem89, ListViewItem90, ListViewItem91, ListViewItem92, ListViewItem93, ListViewItem94, ListViewItem95, ListViewItem96, ListViewItem97, ListViewItem98, ListViewItem99, ListViewItem100, ListViewItem101, ListViewItem102, ListViewItem103, ListViewItem104, ListViewItem105, ListViewItem106, ListViewItem107, ListViewItem108, ListViewItem109, ListViewItem110, ListViewItem111, ListViewItem112, ListViewItem113, ListViewItem114, ListViewItem115, ListViewItem116, ListViewItem117, ListViewItem118, ListViewItem119, ListViewItem120, ListViewItem121, ListViewItem122, ListViewItem123, ListViewItem124, ListViewItem125, ListViewItem126, ListViewItem127, ListViewItem128, ListViewItem129, ListViewItem130, ListViewItem131, ListViewItem132, ListViewItem133, ListViewItem134, ListViewItem135, ListViewItem136, ListViewItem137, ListViewItem138, ListViewItem139, ListViewItem140, ListViewItem141, ListViewItem142, ListViewItem143, ListViewItem144, ListViewItem145, ListViewItem146, ListViewItem147, ListViewItem148, ListViewItem149, ListViewItem150, ListViewItem151, ListViewItem152, ListViewItem153, ListViewItem154, ListViewItem155, ListViewItem156, ListViewItem157, ListViewItem158, ListViewItem159, ListViewItem160, ListViewItem161, ListViewItem162, ListViewItem163, ListViewItem164, ListViewItem165, ListViewItem166, ListViewItem167, ListViewItem168, ListViewItem169, ListViewItem170, ListViewItem171, ListViewItem172, ListViewItem173, ListViewItem174, ListViewItem175, ListViewItem176, ListViewItem177, ListViewItem178, ListViewItem179, ListViewItem180, ListViewItem181, ListViewItem182, ListViewItem183, ListViewItem184, ListViewItem185, ListViewItem186, ListViewItem187, ListViewItem188, ListViewItem189, ListViewItem190, ListViewItem191, ListViewItem192, ListViewItem193, ListViewItem194, ListViewItem195, ListViewItem196, ListViewItem197, ListViewItem198, ListViewItem199, ListViewItem200, ListViewItem201, ListViewItem202, ListViewItem203, ListViewItem204, ListViewItem205, ListViewItem206, ListViewItem207, ListViewItem208, ListViewItem209, ListViewItem210, ListViewItem211, ListViewItem212, ListViewItem213, ListViewItem214, ListViewItem215})
        Me.ListView1.Location = New System.Drawing.Point(154, 60)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(313, 289)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Col1
        '
        Me.Col1.Text = "Birth Date"
        Me.Col1.Width = 100
        '
        'Col2
        '
        Me.Col2.Text = "Family Member"
        Me.Col2.Width = 200
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(539, 112)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Return to Main Menu"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(160, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(307, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Family Members Sorted by Date"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(520, 178)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(183, 134)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "For use in determining when birthdays are coming up"
        '
        'LblDate
        '
        Me.LblDate.AutoSize = True
        Me.LblDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDate.Location = New System.Drawing.Point(545, 43)
        Me.LblDate.Name = "LblDate"
        Me.LblDate.Size = New System.Drawing.Size(48, 20)
        Me.LblDate.TabIndex = 4
        Me.LblDate.Text = "Date"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(739, 411)
        Me.Controls.Add(Me.LblDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sorted by Date"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Col1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Col2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LblDate As System.Windows.Forms.Label
End Class

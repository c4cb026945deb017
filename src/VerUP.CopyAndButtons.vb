Option Strict Off
Option Explicit On

Imports System.IO

Partial Friend Class VerUP
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies the fixed entries _Text2_0 through _Text2_213 (214 files) from SourceFolder to
    ''' TargetFolder, in index order, keeping each file name.
    ''' </summary>
    Private Sub CopyUpdateFiles()
        ' Only the first entry, _Text2_0, is checked in the source folder, and only the folder
        ' part of TargetFolder is checked for the target. With TargetFolder ending in a separator,
        ' GetDirectoryName returns the folder itself, e.g. "C:\App\" gives "C:\App".
        If File.Exists(SourceFolder & _Text2_0.Text) = True AndAlso Directory.Exists(System.IO.Path.GetDirectoryName(TargetFolder)) = True Then
        Else
            ' Tells the user that the source file or the destination folder is missing. Nothing
            ' has been copied when this path is taken.
            MsgBox("コピー元ファイルが無いか、コピー先フォルダーがありません。")
            ' Leaving here copies nothing and leaves Label2, the options and both folder fields as
            ' they were. The user can change the option and press Command1 again, because
            ' Command1_Click rebuilds SourceFolder and TargetFolder from scratch on each click.
            Exit Sub
        End If
        ' Paths are built by plain concatenation, so TargetFolder and SourceFolder must each end
        ' with a path separator. Each copy overwrites an existing target file. No copy is caught, so
        ' the first one that fails throws out of CopyUpdateFiles. Files already copied stay in place
        ' and no success message is shown.
        File.Copy(SourceFolder & _Text2_0.Text, TargetFolder & _Text2_0.Text, True)
        ' Entries from 1 on are not checked beforehand, so a missing source file is first noticed
        ' here as a File.Copy exception, after entry 0 has already replaced its target. With
        ' overwrite set, an existing target is replaced, but a read-only target file makes the
        ' copy throw.
        File.Copy(SourceFolder & _Text2_1.Text, TargetFolder & _Text2_1.Text, True)
        ' Each source and target path is the folder plus the entry's Text. For example, with
        ' SourceFolder "D:\Upd\files\", TargetFolder "C:\App\" and Text "x.dat", this copies
        ' D:\Upd\files\x.dat to C:\App\x.dat. An empty Text leaves only the folder path as the
        ' source, and File.Copy throws on it.
        File.Copy(SourceFolder & _Text2_2.Text, TargetFolder & _Text2_2.Text, True)
        ' Because names are joined by concatenation, a Text holding a relative subpath such as
        ' "sub\x.dat" lands in that subfolder of TargetFolder, which must already exist, as with
        ' GDATA below.
        File.Copy(SourceFolder & _Text2_3.Text, TargetFolder & _Text2_3.Text, True)
        File.Copy(SourceFolder & _Text2_4.Text, TargetFolder & _Text2_4.Text, True)
        File.Copy(SourceFolder & _Text2_5.Text, TargetFolder & _Text2_5.Text, True)
        File.Copy(SourceFolder & _Text2_6.Text, TargetFolder & _Text2_6.Text, True)
        File.Copy(SourceFolder & _Text2_7.Text, TargetFolder & _Text2_7.Text, True)
        File.Copy(SourceFolder & _Text2_8.Text, TargetFolder & _Text2_8.Text, True)
        File.Copy(SourceFolder & _Text2_9.Text, TargetFolder & _Text2_9.Text, True)
        File.Copy(SourceFolder & _Text2_10.Text, TargetFolder & _Text2_10.Text, True)
        File.Copy(SourceFolder & _Text2_11.Text, TargetFolder & _Text2_11.Text, True)
        File.Copy(SourceFolder & _Text2_12.Text, TargetFolder & _Text2_12.Text, True)
        File.Copy(SourceFolder & _Text2_13.Text, TargetFolder & _Text2_13.Text, True)
        File.Copy(SourceFolder & _Text2_14.Text, TargetFolder & _Text2_14.Text, True)
        File.Copy(SourceFolder & _Text2_15.Text, TargetFolder & _Text2_15.Text, True)
        File.Copy(SourceFolder & _Text2_16.Text, TargetFolder & _Text2_16.Text, True)
        File.Copy(SourceFolder & _Text2_17.Text, TargetFolder & _Text2_17.Text, True)
        File.Copy(SourceFolder & _Text2_18.Text, TargetFolder & _Text2_18.Text, True)
        File.Copy(SourceFolder & _Text2_19.Text, TargetFolder & _Text2_19.Text, True)
        File.Copy(SourceFolder & _Text2_20.Text, TargetFolder & _Text2_20.Text, True)
        File.Copy(SourceFolder & _Text2_21.Text, TargetFolder & _Text2_21.Text, True)
        File.Copy(SourceFolder & _Text2_22.Text, TargetFolder & _Text2_22.Text, True)
        File.Copy(SourceFolder & _Text2_23.Text, TargetFolder & _Text2_23.Text, True)
        File.Copy(SourceFolder & _Text2_24.Text, TargetFolder & _Text2_24.Text, True)
        File.Copy(SourceFolder & _Text2_25.Text, TargetFolder & _Text2_25.Text, True)
        File.Copy(SourceFolder & _Text2_26.Text, TargetFolder & _Text2_26.Text, True)
        File.Copy(SourceFolder & _Text2_27.Text, TargetFolder & _Text2_27.Text, True)
        File.Copy(SourceFolder & _Text2_28.Text, TargetFolder & _Text2_28.Text, True)
        File.Copy(SourceFolder & _Text2_29.Text, TargetFolder & _Text2_29.Text, True)
        File.Copy(SourceFolder & _Text2_30.Text, TargetFolder & _Text2_30.Text, True)
        File.Copy(SourceFolder & _Text2_31.Text, TargetFolder & _Text2_31.Text, True)
        ' There is no loop here. Each entry has its own text box and its own copy line, so adding
        ' or removing an entry means changing both and keeping the index order.
        File.Copy(SourceFolder & _Text2_32.Text, TargetFolder & _Text2_32.Text, True)
        File.Copy(SourceFolder & _Text2_33.Text, TargetFolder & _Text2_33.Text, True)
        File.Copy(SourceFolder & _Text2_34.Text, TargetFolder & _Text2_34.Text, True)
        File.Copy(SourceFolder & _Text2_35.Text, TargetFolder & _Text2_35.Text, True)
        File.Copy(SourceFolder & _Text2_36.Text, TargetFolder & _Text2_36.Text, True)
        File.Copy(SourceFolder & _Text2_37.Text, TargetFolder & _Text2_37.Text, True)
        File.Copy(SourceFolder & _Text2_38.Text, TargetFolder & _Text2_38.Text, True)
        File.Copy(SourceFolder & _Text2_39.Text, TargetFolder & _Text2_39.Text, True)
        File.Copy(SourceFolder & _Text2_40.Text, TargetFolder & _Text2_40.Text, True)
        File.Copy(SourceFolder & _Text2_41.Text, TargetFolder & _Text2_41.Text, True)
        File.Copy(SourceFolder & _Text2_42.Text, TargetFolder & _Text2_42.Text, True)
        File.Copy(SourceFolder & _Text2_43.Text, TargetFolder & _Text2_43.Text, True)
        File.Copy(SourceFolder & _Text2_44.Text, TargetFolder & _Text2_44.Text, True)
        File.Copy(SourceFolder & _Text2_45.Text, TargetFolder & _Text2_45.Text, True)
        File.Copy(SourceFolder & _Text2_46.Text, TargetFolder & _Text2_46.Text, True)
        File.Copy(SourceFolder & _Text2_47.Text, TargetFolder & _Text2_47.Text, True)
        File.Copy(SourceFolder & _Text2_48.Text, TargetFolder & _Text2_48.Text, True)
        File.Copy(SourceFolder & _Text2_49.Text, TargetFolder & _Text2_49.Text, True)
        File.Copy(SourceFolder & _Text2_50.Text, TargetFolder & _Text2_50.Text, True)
        File.Copy(SourceFolder & _Text2_51.Text, TargetFolder & _Text2_51.Text, True)
        File.Copy(SourceFolder & _Text2_52.Text, TargetFolder & _Text2_52.Text, True)
        File.Copy(SourceFolder & _Text2_53.Text, TargetFolder & _Text2_53.Text, True)
        File.Copy(SourceFolder & _Text2_54.Text, TargetFolder & _Text2_54.Text, True)
        File.Copy(SourceFolder & _Text2_55.Text, TargetFolder & _Text2_55.Text, True)
        File.Copy(SourceFolder & _Text2_56.Text, TargetFolder & _Text2_56.Text, True)
        File.Copy(SourceFolder & _Text2_57.Text, TargetFolder & _Text2_57.Text, True)
        File.Copy(SourceFolder & _Text2_58.Text, TargetFolder & _Text2_58.Text, True)
        File.Copy(SourceFolder & _Text2_59.Text, TargetFolder & _Text2_59.Text, True)
        File.Copy(SourceFolder & _Text2_60.Text, TargetFolder & _Text2_60.Text, True)
        File.Copy(SourceFolder & _Text2_61.Text, TargetFolder & _Text2_61.Text, True)
        File.Copy(SourceFolder & _Text2_62.Text, TargetFolder & _Text2_62.Text, True)
        File.Copy(SourceFolder & _Text2_63.Text, TargetFolder & _Text2_63.Text, True)
        File.Copy(SourceFolder & _Text2_64.Text, TargetFolder & _Text2_64.Text, True)
        File.Copy(SourceFolder & _Text2_65.Text, TargetFolder & _Text2_65.Text, True)
        File.Copy(SourceFolder & _Text2_66.Text, TargetFolder & _Text2_66.Text, True)
        File.Copy(SourceFolder & _Text2_67.Text, TargetFolder & _Text2_67.Text, True)
        File.Copy(SourceFolder & _Text2_68.Text, TargetFolder & _Text2_68.Text, True)
        File.Copy(SourceFolder & _Text2_69.Text, TargetFolder & _Text2_69.Text, True)
        File.Copy(SourceFolder & _Text2_70.Text, TargetFolder & _Text2_70.Text, True)
        File.Copy(SourceFolder & _Text2_71.Text, TargetFolder & _Text2_71.Text, True)
        ' File.Copy returns only after the target is written, or else it throws, so reaching the
        ' next line means entry 72 has been copied.
        File.Copy(SourceFolder & _Text2_72.Text, TargetFolder & _Text2_72.Text, True)
        File.Copy(SourceFolder & _Text2_73.Text, TargetFolder & _Text2_73.Text, True)
        File.Copy(SourceFolder & _Text2_74.Text, TargetFolder & _Text2_74.Text, True)
        File.Copy(SourceFolder & _Text2_75.Text, TargetFolder & _Text2_75.Text, True)
        File.Copy(SourceFolder & _Text2_76.Text, TargetFolder & _Text2_76.Text, True)
        File.Copy(SourceFolder & _Text2_77.Text, TargetFolder & _Text2_77.Text, True)
        File.Copy(SourceFolder & _Text2_78.Text, TargetFolder & _Text2_78.Text, True)
        File.Copy(SourceFolder & _Text2_79.Text, TargetFolder & _Text2_79.Text, True)
        File.Copy(SourceFolder & _Text2_80.Text, TargetFolder & _Text2_80.Text, True)
        File.Copy(SourceFolder & _Text2_81.Text, TargetFolder & _Text2_81.Text, True)
        File.Copy(SourceFolder & _Text2_82.Text, TargetFolder & _Text2_82.Text, True)
        File.Copy(SourceFolder & _Text2_83.Text, TargetFolder & _Text2_83.Text, True)
        File.Copy(SourceFolder & _Text2_84.Text, TargetFolder & _Text2_84.Text, True)
        File.Copy(SourceFolder & _Text2_85.Text, TargetFolder & _Text2_85.Text, True)
        File.Copy(SourceFolder & _Text2_86.Text, TargetFolder & _Text2_86.Text, True)
        File.Copy(SourceFolder & _Text2_87.Text, TargetFolder & _Text2_87.Text, True)
        File.Copy(SourceFolder & _Text2_88.Text, TargetFolder & _Text2_88.Text, True)
        File.Copy(SourceFolder & _Text2_89.Text, TargetFolder & _Text2_89.Text, True)
        File.Copy(SourceFolder & _Text2_90.Text, TargetFolder & _Text2_90.Text, True)
        File.Copy(SourceFolder & _Text2_91.Text, TargetFolder & _Text2_91.Text, True)
        File.Copy(SourceFolder & _Text2_92.Text, TargetFolder & _Text2_92.Text, True)
        File.Copy(SourceFolder & _Text2_93.Text, TargetFolder & _Text2_93.Text, True)
        File.Copy(SourceFolder & _Text2_94.Text, TargetFolder & _Text2_94.Text, True)
        File.Copy(SourceFolder & _Text2_95.Text, TargetFolder & _Text2_95.Text, True)
        File.Copy(SourceFolder & _Text2_96.Text, TargetFolder & _Text2_96.Text, True)
        File.Copy(SourceFolder & _Text2_97.Text, TargetFolder & _Text2_97.Text, True)
        File.Copy(SourceFolder & _Text2_98.Text, TargetFolder & _Text2_98.Text, True)
        File.Copy(SourceFolder & _Text2_99.Text, TargetFolder & _Text2_99.Text, True)
        ' The copies run strictly one after another in index order. After an exception, every
        ' entry below the failing one has been replaced and every entry above it is untouched, so
        ' the failing entry shows how far the update got.
        File.Copy(SourceFolder & _Text2_100.Text, TargetFolder & _Text2_100.Text, True)
        File.Copy(SourceFolder & _Text2_101.Text, TargetFolder & _Text2_101.Text, True)
        File.Copy(SourceFolder & _Text2_102.Text, TargetFolder & _Text2_102.Text, True)
        File.Copy(SourceFolder & _Text2_103.Text, TargetFolder & _Text2_103.Text, True)
        File.Copy(SourceFolder & _Text2_104.Text, TargetFolder & _Text2_104.Text, True)
        File.Copy(SourceFolder & _Text2_105.Text, TargetFolder & _Text2_105.Text, True)
        File.Copy(SourceFolder & _Text2_106.Text, TargetFolder & _Text2_106.Text, True)
        File.Copy(SourceFolder & _Text2_107.Text, TargetFolder & _Text2_107.Text, True)
        File.Copy(SourceFolder & _Text2_108.Text, TargetFolder & _Text2_108.Text, True)
        File.Copy(SourceFolder & _Text2_109.Text, TargetFolder & _Text2_109.Text, True)
        File.Copy(SourceFolder & _Text2_110.Text, TargetFolder & _Text2_110.Text, True)
        File.Copy(SourceFolder & _Text2_111.Text, TargetFolder & _Text2_111.Text, True)
        File.Copy(SourceFolder & _Text2_112.Text, TargetFolder & _Text2_112.Text, True)
        File.Copy(SourceFolder & _Text2_113.Text, TargetFolder & _Text2_113.Text, True)
        File.Copy(SourceFolder & _Text2_114.Text, TargetFolder & _Text2_114.Text, True)
        File.Copy(SourceFolder & _Text2_115.Text, TargetFolder & _Text2_115.Text, True)
        File.Copy(SourceFolder & _Text2_116.Text, TargetFolder & _Text2_116.Text, True)
        File.Copy(SourceFolder & _Text2_117.Text, TargetFolder & _Text2_117.Text, True)
        File.Copy(SourceFolder & _Text2_118.Text, TargetFolder & _Text2_118.Text, True)
        File.Copy(SourceFolder & _Text2_119.Text, TargetFolder & _Text2_119.Text, True)
        File.Copy(SourceFolder & _Text2_120.Text, TargetFolder & _Text2_120.Text, True)
        File.Copy(SourceFolder & _Text2_121.Text, TargetFolder & _Text2_121.Text, True)
        File.Copy(SourceFolder & _Text2_122.Text, TargetFolder & _Text2_122.Text, True)
        File.Copy(SourceFolder & _Text2_123.Text, TargetFolder & _Text2_123.Text, True)
        File.Copy(SourceFolder & _Text2_124.Text, TargetFolder & _Text2_124.Text, True)
        File.Copy(SourceFolder & _Text2_125.Text, TargetFolder & _Text2_125.Text, True)
        File.Copy(SourceFolder & _Text2_126.Text, TargetFolder & _Text2_126.Text, True)
        File.Copy(SourceFolder & _Text2_127.Text, TargetFolder & _Text2_127.Text, True)
        File.Copy(SourceFolder & _Text2_128.Text, TargetFolder & _Text2_128.Text, True)
        File.Copy(SourceFolder & _Text2_129.Text, TargetFolder & _Text2_129.Text, True)
        File.Copy(SourceFolder & _Text2_130.Text, TargetFolder & _Text2_130.Text, True)
        File.Copy(SourceFolder & _Text2_131.Text, TargetFolder & _Text2_131.Text, True)
        File.Copy(SourceFolder & _Text2_132.Text, TargetFolder & _Text2_132.Text, True)
        File.Copy(SourceFolder & _Text2_133.Text, TargetFolder & _Text2_133.Text, True)
        File.Copy(SourceFolder & _Text2_134.Text, TargetFolder & _Text2_134.Text, True)
        File.Copy(SourceFolder & _Text2_135.Text, TargetFolder & _Text2_135.Text, True)
        File.Copy(SourceFolder & _Text2_136.Text, TargetFolder & _Text2_136.Text, True)
        File.Copy(SourceFolder & _Text2_137.Text, TargetFolder & _Text2_137.Text, True)
        File.Copy(SourceFolder & _Text2_138.Text, TargetFolder & _Text2_138.Text, True)
        File.Copy(SourceFolder & _Text2_139.Text, TargetFolder & _Text2_139.Text, True)
        File.Copy(SourceFolder & _Text2_140.Text, TargetFolder & _Text2_140.Text, True)
        File.Copy(SourceFolder & _Text2_141.Text, TargetFolder & _Text2_141.Text, True)
        ' Two entries with the same Text copy the same source twice onto the same target. The
        ' second copy only overwrites the first, so a duplicate costs time but changes nothing
        ' else.
        File.Copy(SourceFolder & _Text2_142.Text, TargetFolder & _Text2_142.Text, True)
        File.Copy(SourceFolder & _Text2_143.Text, TargetFolder & _Text2_143.Text, True)
        File.Copy(SourceFolder & _Text2_144.Text, TargetFolder & _Text2_144.Text, True)
        File.Copy(SourceFolder & _Text2_145.Text, TargetFolder & _Text2_145.Text, True)
        File.Copy(SourceFolder & _Text2_146.Text, TargetFolder & _Text2_146.Text, True)
        File.Copy(SourceFolder & _Text2_147.Text, TargetFolder & _Text2_147.Text, True)
        File.Copy(SourceFolder & _Text2_148.Text, TargetFolder & _Text2_148.Text, True)
        File.Copy(SourceFolder & _Text2_149.Text, TargetFolder & _Text2_149.Text, True)
        File.Copy(SourceFolder & _Text2_150.Text, TargetFolder & _Text2_150.Text, True)
        File.Copy(SourceFolder & _Text2_151.Text, TargetFolder & _Text2_151.Text, True)
        File.Copy(SourceFolder & _Text2_152.Text, TargetFolder & _Text2_152.Text, True)
        File.Copy(SourceFolder & _Text2_153.Text, TargetFolder & _Text2_153.Text, True)
        File.Copy(SourceFolder & _Text2_154.Text, TargetFolder & _Text2_154.Text, True)
        File.Copy(SourceFolder & _Text2_155.Text, TargetFolder & _Text2_155.Text, True)
        File.Copy(SourceFolder & _Text2_156.Text, TargetFolder & _Text2_156.Text, True)
        File.Copy(SourceFolder & _Text2_157.Text, TargetFolder & _Text2_157.Text, True)
        File.Copy(SourceFolder & _Text2_158.Text, TargetFolder & _Text2_158.Text, True)
        File.Copy(SourceFolder & _Text2_159.Text, TargetFolder & _Text2_159.Text, True)
        File.Copy(SourceFolder & _Text2_160.Text, TargetFolder & _Text2_160.Text, True)
        File.Copy(SourceFolder & _Text2_161.Text, TargetFolder & _Text2_161.Text, True)
        File.Copy(SourceFolder & _Text2_162.Text, TargetFolder & _Text2_162.Text, True)
        File.Copy(SourceFolder & _Text2_163.Text, TargetFolder & _Text2_163.Text, True)
        File.Copy(SourceFolder & _Text2_164.Text, TargetFolder & _Text2_164.Text, True)
        File.Copy(SourceFolder & _Text2_165.Text, TargetFolder & _Text2_165.Text, True)
        File.Copy(SourceFolder & _Text2_166.Text, TargetFolder & _Text2_166.Text, True)
        File.Copy(SourceFolder & _Text2_167.Text, TargetFolder & _Text2_167.Text, True)
        File.Copy(SourceFolder & _Text2_168.Text, TargetFolder & _Text2_168.Text, True)
        File.Copy(SourceFolder & _Text2_169.Text, TargetFolder & _Text2_169.Text, True)
        File.Copy(SourceFolder & _Text2_170.Text, TargetFolder & _Text2_170.Text, True)
        File.Copy(SourceFolder & _Text2_171.Text, TargetFolder & _Text2_171.Text, True)
        ' Each Text is read at the moment its copy runs. The file list is therefore whatever the
        ' text boxes hold when Command1 is pressed, not a list fixed at load.
        File.Copy(SourceFolder & _Text2_172.Text, TargetFolder & _Text2_172.Text, True)
        File.Copy(SourceFolder & _Text2_173.Text, TargetFolder & _Text2_173.Text, True)
        File.Copy(SourceFolder & _Text2_174.Text, TargetFolder & _Text2_174.Text, True)
        File.Copy(SourceFolder & _Text2_175.Text, TargetFolder & _Text2_175.Text, True)
        File.Copy(SourceFolder & _Text2_176.Text, TargetFolder & _Text2_176.Text, True)
        File.Copy(SourceFolder & _Text2_177.Text, TargetFolder & _Text2_177.Text, True)
        File.Copy(SourceFolder & _Text2_178.Text, TargetFolder & _Text2_178.Text, True)
        File.Copy(SourceFolder & _Text2_179.Text, TargetFolder & _Text2_179.Text, True)
        File.Copy(SourceFolder & _Text2_180.Text, TargetFolder & _Text2_180.Text, True)
        File.Copy(SourceFolder & _Text2_181.Text, TargetFolder & _Text2_181.Text, True)
        File.Copy(SourceFolder & _Text2_182.Text, TargetFolder & _Text2_182.Text, True)
        File.Copy(SourceFolder & _Text2_183.Text, TargetFolder & _Text2_183.Text, True)
        File.Copy(SourceFolder & _Text2_184.Text, TargetFolder & _Text2_184.Text, True)
        File.Copy(SourceFolder & _Text2_185.Text, TargetFolder & _Text2_185.Text, True)
        ' Entry 186 is the last of the first run copied straight into TargetFolder. Entries 0
        ' through 186 and 188 through 213 all share that flat layout.
        File.Copy(SourceFolder & _Text2_186.Text, TargetFolder & _Text2_186.Text, True)
        ' Entry 187 is the only one copied into the GDATA subfolder of TargetFolder. File.Copy does
        ' not create folders, so GDATA must already exist, or this copy throws and the entries after
        ' it are not copied.
        File.Copy(SourceFolder & _Text2_187.Text, TargetFolder & "GDATA\" & _Text2_187.Text, True)
        ' If the GDATA copy above throws, this line and the 25 copies after it are never reached,
        ' so entries 188 through 213 are not copied.
        File.Copy(SourceFolder & _Text2_188.Text, TargetFolder & _Text2_188.Text, True)
        File.Copy(SourceFolder & _Text2_189.Text, TargetFolder & _Text2_189.Text, True)
        File.Copy(SourceFolder & _Text2_190.Text, TargetFolder & _Text2_190.Text, True)
        File.Copy(SourceFolder & _Text2_191.Text, TargetFolder & _Text2_191.Text, True)
        File.Copy(SourceFolder & _Text2_192.Text, TargetFolder & _Text2_192.Text, True)
        File.Copy(SourceFolder & _Text2_193.Text, TargetFolder & _Text2_193.Text, True)
        File.Copy(SourceFolder & _Text2_194.Text, TargetFolder & _Text2_194.Text, True)
        File.Copy(SourceFolder & _Text2_195.Text, TargetFolder & _Text2_195.Text, True)
        File.Copy(SourceFolder & _Text2_196.Text, TargetFolder & _Text2_196.Text, True)
        File.Copy(SourceFolder & _Text2_197.Text, TargetFolder & _Text2_197.Text, True)
        File.Copy(SourceFolder & _Text2_198.Text, TargetFolder & _Text2_198.Text, True)
        File.Copy(SourceFolder & _Text2_199.Text, TargetFolder & _Text2_199.Text, True)
        File.Copy(SourceFolder & _Text2_200.Text, TargetFolder & _Text2_200.Text, True)
        File.Copy(SourceFolder & _Text2_201.Text, TargetFolder & _Text2_201.Text, True)
        File.Copy(SourceFolder & _Text2_202.Text, TargetFolder & _Text2_202.Text, True)
        File.Copy(SourceFolder & _Text2_203.Text, TargetFolder & _Text2_203.Text, True)
        File.Copy(SourceFolder & _Text2_204.Text, TargetFolder & _Text2_204.Text, True)
        File.Copy(SourceFolder & _Text2_205.Text, TargetFolder & _Text2_205.Text, True)
        File.Copy(SourceFolder & _Text2_206.Text, TargetFolder & _Text2_206.Text, True)
        File.Copy(SourceFolder & _Text2_207.Text, TargetFolder & _Text2_207.Text, True)
        File.Copy(SourceFolder & _Text2_208.Text, TargetFolder & _Text2_208.Text, True)
        File.Copy(SourceFolder & _Text2_209.Text, TargetFolder & _Text2_209.Text, True)
        File.Copy(SourceFolder & _Text2_210.Text, TargetFolder & _Text2_210.Text, True)
        File.Copy(SourceFolder & _Text2_211.Text, TargetFolder & _Text2_211.Text, True)
        File.Copy(SourceFolder & _Text2_212.Text, TargetFolder & _Text2_212.Text, True)
        ' This is the last of the 214 copies. Only entry 0 was tested up front, so any of entries
        ' 1 through 213 can still throw up to this point.
        File.Copy(SourceFolder & _Text2_213.Text, TargetFolder & _Text2_213.Text, True)
        ' Reached only when all 214 copies have returned without an exception.
        Label2.Text = "成功しました。"
        ' The message box blocks until it is dismissed. The End that follows then stops the
        ' application at once.
        MsgBox("バージョンアップが完了いたしました")
        End
    End Sub

    ''' <summary>
    ''' Stops the application at once through End, without copying anything.
    ''' </summary>
    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        End
    End Sub

    ''' <summary>
    ''' The option handlers show Command3 only when Check3 becomes checked, and they hide it when
    ''' another option is checked. Command1_Click turns Text1 into TargetFolder by appending a
    ''' backslash, so the path this dialog writes into Text1 becomes the copy destination.
    ''' </summary>
    Private Sub Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command3.Click
        ' Text1 receives FileName only when a file is chosen; a cancelled dialog leaves Text1 as
        ' it is.
        If CommonDialog1Open.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' FileName is written as returned, with no trimming and no folder check. The only test
            ' on it comes later, in CopyUpdateFiles, through Directory.Exists on the folder part
            ' of TargetFolder.
            Text1.Text = CommonDialog1Open.FileName
        End If
    End Sub

    ''' <summary>
    ''' Together with the handlers for Check2, Check3 and Check4, this makes the four boxes behave
    ''' as one choice. For example, clicking Check1 while Check4 is checked sets Check4 to
    ''' Unchecked. Check4_CheckedChanged then hides Command1, and control returns here, where
    ''' Command1 is shown again further down.
    ''' </summary>
    Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        If Check1.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' Each assignment re-enters that box's handler at once, before the next line runs. A
            ' box that is already Unchecked raises no event, and a box being cleared only hides
            ' Command1 in its own handler, so the nesting stops after one level.
            Check2.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check3.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' Check4 is cleared through CheckState even though its handler listens to
            ' CheckedChanged. For a two-state box, this change of CheckState also changes Checked,
            ' so Check4's handler still runs.
            Check4.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' Must stay after the three unchecks for the same reason: each uncheck of a checked
            ' box runs a handler that hides Command1.
            Command1.Visible = True
            ' Check1 selects a fixed destination in Command1_Click, so the folder box, its picker
            ' button, Label3 and Label4 are hidden.
            Text1.Visible = False
            ' Command3 opens the file dialog, so hiding it leaves no way to fill Text1 from the
            ' picker while this option is active.
            Command3.Visible = False
            Label3.Visible = False
            Label4.Visible = False
            ' Clearing Text1 keeps a path picked while Check3 was active from staying in the now
            ' hidden box.
            Text1.Text = ""
        End If
        ' Any change to Unchecked hides Command1. This includes a change caused by checking
        ' another option.
        If Check1.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            ' Command1 is the only control this branch changes. Text1, Command3 and the labels
            ' keep the visibility that the newly checked option gave them, or their current state
            ' if Check1 was cleared by clicking it.
            Command1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This follows the same pattern as Check1_CheckStateChanged, for the option that
    ''' Command1_Click maps to the fixed Program Files path.
    ''' </summary>
    Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
        If Check2.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' The unchecks run in the order Check1, Check3, Check4. The order does not change the
            ' result, since each cleared handler only hides Command1.
            Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check3.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check4.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' Command1 is shown only after the other boxes are unchecked. Unchecking a box that
            ' was checked runs that box's own handler, which hides Command1, so showing it any
            ' earlier would leave it hidden.
            Command1.Visible = True
            ' Text1 and the picker are hidden because this option's destination does not come from
            ' Text1.
            Text1.Visible = False
            Command3.Visible = False
            Label3.Visible = False
            Label4.Visible = False
            ' Check3 leaves Text1 unchanged when it is checked, so clearing it here means a later
            ' switch back to Check3 shows an empty folder box.
            Text1.Text = ""
        End If
        ' Only Unchecked hides Command1 here. An Indeterminate state would match neither branch
        ' and leave Command1 as it was.
        If Check2.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            ' As with Check1, this runs whether Check2 was cleared directly or by another option's
            ' handler.
            Command1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Check3 is the option whose destination comes from Text1, filled by typing or by the dialog
    ''' behind Command3, and Command1_Click lets it override any other checked option. For example,
    ''' with Text1 holding D:\Game, TargetFolder becomes D:\Game\ and the copies go there.
    ''' </summary>
    Private Sub Check3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.CheckStateChanged
        ' Check3 is the only option that shows the file picker controls. Unlike the other options,
        ' it leaves the text in Text1 unchanged.
        If Check3.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' Clearing Check1, Check2 and Check4 here removes any preset path they would give.
            ' Command1_Click would let Check3 win in any case.
            Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check2.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check4.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' Must stay after the unchecks above, since their handlers hide Command1 when a
            ' checked box is cleared.
            Command1.Visible = True
            ' Text1 is shown with whatever it holds. After a switch here from another option it is
            ' empty, because each of those options clears it when checked.
            Text1.Visible = True
            ' Command3 becomes visible only in this state, so the dialog can fill Text1 only while
            ' Check3 is the chosen option.
            Command3.Visible = True
            Label3.Visible = True
            Label4.Visible = True
            ' Cancel runs before Go each time Check3 becomes checked, in the same order that
            ' VerUP_Load uses.
            Voice1.Cancel()
            ' The spoken text is built from Label3 and Label4 with Chr(254) between them, so
            ' editing either label changes what is spoken.
            Voice1.Go(Label3.Text & Chr(254) & Label4.Text)
            ' BusyWait is called inside this handler, so the handler does not return until
            ' BusyWait does.
            Voice1.BusyWait()
        End If
        ' Clearing Check3 by clicking it hides only Command1. Text1, Command3 and the labels stay
        ' visible, and Text1 keeps its text until another option is checked.
        If Check3.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Command1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Nothing runs here. Check1's behaviour is all in Check1_CheckStateChanged, so both events
    ''' fire for Check1 but only one of them does any work.
    ''' </summary>
    Private Sub Check1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check1.CheckedChanged

    End Sub

    ''' <summary>
    ''' This is empty like the one above, since Check2's logic is in Check2_CheckStateChanged.
    ''' </summary>
    Private Sub Check2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check2.CheckedChanged

    End Sub

    ''' <summary>
    ''' This handler is wired to CheckedChanged, unlike the other three, which use
    ''' CheckStateChanged. For a box that is not three-state, both events fire on the same clicks,
    ''' so the four options stay mutually exclusive.
    ''' </summary>
    Private Sub Check4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check4.CheckedChanged
        ' This reads CheckState although the handler is wired to CheckedChanged. For a two-state
        ' box, Checked matches CheckState.Checked, so the test behaves like those in the other
        ' handlers.
        If Check4.CheckState = System.Windows.Forms.CheckState.Checked Then
            ' The unchecks here run as Check1, Check3, Check2, a different order from the other
            ' handlers, with the same result, since each cleared box only hides Command1.
            Check1.CheckState = System.Windows.Forms.CheckState.Unchecked
            Check3.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' Check2 is cleared last here, and its CheckStateChanged handler runs as soon as this
            ' line changes it.
            Check2.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' Must stay after the unchecks above, since their handlers hide Command1 when a
            ' checked box is cleared.
            Command1.Visible = True
            ' Check4 maps to the fixed Program Files (x86) path in Command1_Click, so, as for
            ' Check1 and Check2, the folder entry controls are hidden.
            Text1.Visible = False
            Command3.Visible = False
            Label3.Visible = False
            Label4.Visible = False
            ' Clearing Text1 here also means that a later switch to Check3 starts with an empty
            ' folder box.
            Text1.Text = ""
        End If
        ' A CheckedChanged to false reaches this branch and hides Command1. This is what runs when
        ' another option's handler clears Check4.
        If Check4.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Command1.Visible = False
        End If
    End Sub
End Class

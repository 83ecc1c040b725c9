Imports System.Reflection
Imports System.Runtime.InteropServices

' アセンブリに関する情報（My.Application.Info が返す値。Version は GlobalConst.ApplicationVersion になり、
' 保存データのバージョンとして ObsoleteManager の移行判定に使われる）

<Assembly: AssemblyTitle("CALMETRO")>
<Assembly: AssemblyDescription("建築確認申請書作成ツール")>
<Assembly: AssemblyCompany("")>
<Assembly: AssemblyProduct("建築確認申請書作成ツール")>
<Assembly: AssemblyCopyright("")>
<Assembly: AssemblyTrademark("")>

<Assembly: ComVisible(False)>

<Assembly: AssemblyVersion("1.5.0.0")>
<Assembly: AssemblyFileVersion("1.5.0.0")>
<Assembly: System.Runtime.CompilerServices.InternalsVisibleTo("CALMETRO.Tests")>

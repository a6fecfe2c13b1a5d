#!/bin/bash
# scratch compile check for helper 19 (deleted at the end)
MINE="$*"
{
echo '<Project Sdk="Microsoft.NET.Sdk"><PropertyGroup><RootNamespace>FenlaLor</RootNamespace><OutputType>WinExe</OutputType><StartupObject>FenlaLor.modMain</StartupObject><AssemblyName>h19</AssemblyName><MyType>WindowsFormsWithCustomSubMain</MyType><EnableDefaultCompileItems>false</EnableDefaultCompileItems><EnableDefaultEmbeddedResourceItems>false</EnableDefaultEmbeddedResourceItems><OutputPath>bin\</OutputPath></PropertyGroup>'
echo '<ItemGroup><Compile Include="..\src\**\*.vb" Exclude="..\src\obj\**" />'
echo '<Compile Include="$(RepoRoot)stubs\PowerPacks\*.vb" /><Compile Include="$(RepoRoot)stubs\Crystal\*.vb" />'
sed -n '/<ProjectReference/p;/<Import Include/p' ../src/FenlaLor.vbproj
sed -n '/NotYetBuilt/,/<\/ItemGroup>/p' ../src/FenlaLor.vbproj | grep 'Compile Remove' | while read -r l; do
  f=$(echo "$l" | sed 's/.*Remove="\([^"]*\)".*/\1/')
  skip=0; for m in $MINE; do [ "$f" = "$m" ] && skip=1; done
  [ $skip = 0 ] && echo "<Compile Remove=\"..\\src\\$f\" />"
done
sed -n '/<Compile Include=/p;/<Compile Remove=/p' ../src/FenlaLor.vbproj | grep -v NotYet | sed -n '/Remove=/p' | head -0
for x in $EXCL; do echo "<Compile Remove=\"..\\src\\$x\" />"; done
echo "$EXTRA"
echo '</ItemGroup></Project>'
} > h19.vbproj

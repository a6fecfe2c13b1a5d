#!/bin/bash
# scratch compile check for helper 16 (deleted at the end). Args: files to keep out
{
echo '<Project Sdk="Microsoft.NET.Sdk"><PropertyGroup><RootNamespace>FenlaLor</RootNamespace><OutputType>WinExe</OutputType><StartupObject>FenlaLor.modMain</StartupObject><AssemblyName>h16</AssemblyName><MyType>WindowsFormsWithCustomSubMain</MyType><EnableDefaultCompileItems>false</EnableDefaultCompileItems><EnableDefaultEmbeddedResourceItems>false</EnableDefaultEmbeddedResourceItems><OutputPath>bin\</OutputPath></PropertyGroup>'
echo '<ItemGroup><Compile Include="..\src\**\*.vb" Exclude="..\src\obj\**" />'
echo '<Compile Include="$(RepoRoot)stubs\PowerPacks\*.vb" /><Compile Include="$(RepoRoot)stubs\Crystal\*.vb" />'
sed -n '/<ProjectReference/p;/<Import Include/p' ../src/FenlaLor.vbproj
for x in "$@"; do echo "<Compile Remove=\"..\\src\\$x\" />"; done
echo '</ItemGroup></Project>'
} > h16.vbproj
dotnet build h16.vbproj 2>&1 | grep -E 'error' | sed 's/ \[.*//;s|/work/main/007_FenlaLor/src/||' | sort -u > errs.txt
wc -l errs.txt

' Empty stand-in for the bundled component libraries (ComponentOne C1.* and Infragistics4.*), which are
' commercial and served by no registry here. src/App.vbproj compiles this file into one empty assembly
' for each EmbeddedAssembly.Load call in src/MyApplication.Designer.vb and embeds it in App.exe.

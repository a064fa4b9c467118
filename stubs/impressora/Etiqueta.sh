#!/bin/sh
# Stand-in for the label printer (a device). MireVio writes the label to c:\MaquinaCubagem\Etiqueta.txt, under Mono
# a file of that literal name in the program's working folder, and runs C:\MaquinaCubagem\Etiqueta.bat, where
# instalar.sh puts this script, with the printer's port (@retPorta) as its argument. It "prints" the label by
# appending it to etiquetas-impressas.txt in that folder, whatever the port: it stands in for the one printer.
cat 'c:\MaquinaCubagem\Etiqueta.txt' >> etiquetas-impressas.txt && printf '\n' >> etiquetas-impressas.txt

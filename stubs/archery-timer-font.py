# Stand-in for the Archery Timer font, which can't be had here: makes a bold face named
# Archery Timer from DSEG7 Classic Bold (Debian's fonts-dseg) and installs it for the user.
# Its line is 0.9 em tall, so that Mono draws the seconds inside Form1's labels, and its digits
# are narrowed to half width, so that END's two digits fit their box.
# Run: /usr/bin/python3 stubs/archery-timer-font.py (Debian's python3, which has python3-fontforge)
import os
import fontforge
import psMat

font = fontforge.open("/usr/share/fonts/truetype/dseg/DSEG7Classic-Bold.ttf")
font.fontname = "ArcheryTimer-Bold"
font.familyname = "Archery Timer"
font.fullname = "Archery Timer Bold"
font.weight = "Bold"
font.selection.all()
font.transform(psMat.scale(0.5, 0.9))
height = int(0.9 * font.em)
font.os2_winascent_add = font.os2_typoascent_add = font.hhea_ascent_add = False
font.os2_windescent_add = font.os2_typodescent_add = font.hhea_descent_add = False
font.os2_winascent = font.os2_typoascent = font.hhea_ascent = height
font.os2_windescent = font.os2_typodescent = font.hhea_descent = 0
font.os2_typolinegap = font.hhea_linegap = 0
folder = os.path.expanduser("~/.local/share/fonts")
os.makedirs(folder, exist_ok=True)
font.generate(os.path.join(folder, "ArcheryTimer-Bold.ttf"))

// Writes Resources/c_name.txt, the text of My.Resources.c_name, from color-name-list's
// dist/colornames.json: a record per color, reading TAB name TAB R TAB G TAB B (two hex
// digits each), records split by CR. The list has no readings, so that field stays empty.
const fs = require('fs');
const path = require('path');
const colors = JSON.parse(fs.readFileSync(path.join(__dirname, 'node_modules/color-name-list/dist/colornames.json'), 'utf8'));
const records = colors.map(c => ['', c.name, c.hex.slice(1, 3), c.hex.slice(3, 5), c.hex.slice(5, 7)].join('\t'));
fs.mkdirSync(path.join(__dirname, 'Resources'), { recursive: true });
fs.writeFileSync(path.join(__dirname, 'Resources/c_name.txt'), records.join('\r'));

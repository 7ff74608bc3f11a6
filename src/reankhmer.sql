-- The ReanKhmer database: the tables and columns that the forms read, with a small sample
-- content. The build turns this file into reankhmer.mdb (SQLite) beside reankhmer.exe.
CREATE TABLE tblChapter (ch_id INTEGER PRIMARY KEY, ch_num INTEGER NOT NULL, ch_title TEXT NOT NULL, ch_desc TEXT NOT NULL);
CREATE TABLE tblLesson (les_id INTEGER PRIMARY KEY, ch_id INTEGER NOT NULL, les_num INTEGER NOT NULL, les_title TEXT NOT NULL);
CREATE TABLE tblSubLesson (les_id INTEGER NOT NULL, article TEXT NOT NULL, getLink TEXT NOT NULL, vocabulary TEXT NOT NULL, filename TEXT NOT NULL, "desc" TEXT NOT NULL, getSound TEXT NOT NULL);
CREATE TABLE tblTest (test_id INTEGER PRIMARY KEY, les_id INTEGER NOT NULL, question TEXT NOT NULL, rang INTEGER NOT NULL);
CREATE TABLE tblTest_res (test_res_id INTEGER PRIMARY KEY, test_id INTEGER NOT NULL, answer TEXT NOT NULL, "check" INTEGER NOT NULL);
CREATE TABLE tblDictionary (id INTEGER PRIMARY KEY, word TEXT NOT NULL, meaning TEXT NOT NULL);
CREATE TABLE tblPhrase (phrase TEXT NOT NULL);
CREATE TABLE tblTestLevel (t_name TEXT NOT NULL, "check" INTEGER NOT NULL, type INTEGER NOT NULL);

INSERT INTO tblChapter VALUES
 (1, 1, 'អក្សរខ្មែរ - The Khmer letters', 'ជំពូកទី១ បង្ហាញព្យញ្ជនៈ និងស្រៈខ្មែរ។ Chapter 1 shows the Khmer consonants and vowels: watch each movie, then practise writing the letters on the pad.'),
 (2, 2, 'ការប្រកបព្យញ្ជនៈ - Spelling with consonants', 'ជំពូកទី២ រៀនប្រកបព្យញ្ជនៈជាមួយស្រៈ។ Chapter 2 joins consonants and vowels into syllables.'),
 (3, 3, 'ការប្រកបពាក្យ - Spelling words', 'ជំពូកទី៣ រៀនប្រកបពាក្យពីរព្យាង្គ។ Chapter 3 spells words of two syllables.'),
 (4, 4, 'ការអាន - Reading', 'ជំពូកទី៤ អានអត្ថបទខ្លីៗ ហើយធ្វើលំហាត់។ Chapter 4 reads short texts, then asks questions about them.'),
 (5, 5, 'ការសន្ទនា - Conversation', 'ជំពូកទី៥ ការសន្ទនាប្រចាំថ្ងៃ។ Chapter 5 follows everyday conversations line by line.');

INSERT INTO tblLesson VALUES
 (1, 1, 1, 'ព្យញ្ជនៈ - Consonants'),
 (2, 1, 2, 'ស្រៈ - Vowels'),
 (3, 2, 1, 'ក + ស្រៈ - Ka with vowels'),
 (4, 2, 2, 'ម + ស្រៈ - Mo with vowels'),
 (5, 3, 1, 'ពាក្យក្នុងផ្ទះ - Words at home'),
 (6, 3, 2, 'ពាក្យនៅសាលា - Words at school'),
 (7, 4, 1, 'គ្រួសារខ្ញុំ - My family'),
 (8, 4, 2, 'ផ្សារ - The market'),
 (9, 5, 1, 'ការសួរសុខទុក្ខ - Greetings'),
 (10, 5, 2, 'ទិញបន្លែ - Buying vegetables');

INSERT INTO tblSubLesson VALUES
 (1, 'ក ខ គ ឃ ង', '-', 'ក ខ គ ឃ ង', 'consonants1.swf', '-', '-'),
 (1, 'ច ឆ ជ ឈ ញ', '-', 'ច ឆ ជ ឈ ញ', 'consonants2.swf', '-', '-'),
 (2, 'ា ិ ី ឹ ឺ', '-', 'ា ិ ី ឹ ឺ', 'vowels1.swf', '-', '-'),
 (2, 'ុ ូ ួ ើ ឿ', '-', 'ុ ូ ួ ើ ឿ', 'vowels2.swf', '-', '-'),
 (3, 'ក + ា = កា (ka)', 'ka_a.swf', 'កា - a crow', 'spell_ka1.swf', '-', '-'),
 (3, 'ក + ី = កី (kei)', 'ka_ii.swf', 'កី - a loom', 'spell_ka2.swf', '-', '-'),
 (4, 'ម + ា = មា (mea)', 'mo_a.swf', 'មាន់ - a chicken', 'spell_mo1.swf', '-', '-'),
 (4, 'ម + ី = មី (mii)', 'mo_ii.swf', 'មី - noodles', 'spell_mo2.swf', '-', '-'),
 (5, 'ផ្ទះ = ផ + ្ទ + ះ', 'house.swf', 'ផ្ទះ - a house', 'word_house.swf', '-', '-'),
 (5, 'តុ = ត + ុ', 'table.swf', 'តុ - a table', 'word_table.swf', '-', '-'),
 (6, 'សៀវភៅ = សៀវ + ភៅ', 'book.swf', 'សៀវភៅ - a book', 'word_book.swf', '-', '-'),
 (6, 'ខ្មៅដៃ = ខ្មៅ + ដៃ', 'pencil.swf', 'ខ្មៅដៃ - a pencil', 'word_pencil.swf', '-', '-'),
 (7, 'ខ្ញុំមានគ្រួសារមួយ។ ឪពុកខ្ញុំជាគ្រូ ម្ដាយខ្ញុំជាពេទ្យ។ My family: my father is a teacher, my mother is a doctor.', 'family', 'ឪពុក - father' || char(13) || char(10) || 'ម្ដាយ - mother' || char(13) || char(10) || 'គ្រូ - teacher', 'family1.jpg', 'ឪពុកខ្ញុំ - My father', '-'),
 (7, 'ខ្ញុំមានគ្រួសារមួយ។ ឪពុកខ្ញុំជាគ្រូ ម្ដាយខ្ញុំជាពេទ្យ។ My family: my father is a teacher, my mother is a doctor.', 'family', 'ឪពុក - father' || char(13) || char(10) || 'ម្ដាយ - mother' || char(13) || char(10) || 'គ្រូ - teacher', 'family2.jpg', 'ម្ដាយខ្ញុំ - My mother', '-'),
 (8, 'ផ្សារនៅជិតផ្ទះខ្ញុំ។ គេលក់ត្រី សាច់ និងបន្លែ។ The market is near my house. They sell fish, meat and vegetables.', 'market', 'ផ្សារ - market' || char(13) || char(10) || 'ត្រី - fish' || char(13) || char(10) || 'បន្លែ - vegetables', 'market1.jpg', 'ត្រី - Fish', '-'),
 (8, 'ផ្សារនៅជិតផ្ទះខ្ញុំ។ គេលក់ត្រី សាច់ និងបន្លែ។ The market is near my house. They sell fish, meat and vegetables.', 'market', 'ផ្សារ - market' || char(13) || char(10) || 'ត្រី - fish' || char(13) || char(10) || 'បន្លែ - vegetables', 'market2.jpg', 'បន្លែ - Vegetables', '-'),
 (9, 'សុខា និង ដារ៉ា ជួបគ្នានៅតាមផ្លូវ។ Sokha and Dara meet on the street.', 'greeting.jpg', 'សួស្ដី - hello' || char(13) || char(10) || 'សុខសប្បាយ - well', 'greet1.jpg', 'សុខា៖ ជំរាបសួរ ដារ៉ា! - Sokha: Hello, Dara!', 'greet1'),
 (9, 'សុខា និង ដារ៉ា ជួបគ្នានៅតាមផ្លូវ។ Sokha and Dara meet on the street.', 'greeting.jpg', 'សួស្ដី - hello' || char(13) || char(10) || 'សុខសប្បាយ - well', 'greet2.jpg', 'ដារ៉ា៖ ជំរាបសួរ សុខា! - Dara: Hello, Sokha!', 'greet2'),
 (9, 'សុខា និង ដារ៉ា ជួបគ្នានៅតាមផ្លូវ។ Sokha and Dara meet on the street.', 'greeting.jpg', 'សួស្ដី - hello' || char(13) || char(10) || 'សុខសប្បាយ - well', 'greet3.jpg', 'សុខា៖ អ្នកសុខសប្បាយទេ? - Sokha: How are you?', 'greet3'),
 (9, 'សុខា និង ដារ៉ា ជួបគ្នានៅតាមផ្លូវ។ Sokha and Dara meet on the street.', 'greeting.jpg', 'សួស្ដី - hello' || char(13) || char(10) || 'សុខសប្បាយ - well', 'greet4.jpg', 'ដារ៉ា៖ ខ្ញុំសុខសប្បាយ អរគុណ។ - Dara: I am well, thank you.', 'greet4'),
 (10, 'ស្រីពៅ ទៅទិញបន្លែនៅផ្សារ។ Sreypov buys vegetables at the market.', 'buying.jpg', 'ថ្លៃ - price' || char(13) || char(10) || 'រៀល - riel', 'buy1.jpg', 'ស្រីពៅ៖ ត្រកួននេះថ្លៃប៉ុន្មាន? - Sreypov: How much is this morning glory?', 'buy1'),
 (10, 'ស្រីពៅ ទៅទិញបន្លែនៅផ្សារ។ Sreypov buys vegetables at the market.', 'buying.jpg', 'ថ្លៃ - price' || char(13) || char(10) || 'រៀល - riel', 'buy2.jpg', 'អ្នកលក់៖ មួយចង ៥០០ រៀល។ - Seller: 500 riel a bunch.', 'buy2'),
 (10, 'ស្រីពៅ ទៅទិញបន្លែនៅផ្សារ។ Sreypov buys vegetables at the market.', 'buying.jpg', 'ថ្លៃ - price' || char(13) || char(10) || 'រៀល - riel', 'buy3.jpg', 'ស្រីពៅ៖ ខ្ញុំយកពីរចង។ - Sreypov: I will take two bunches.', 'buy3'),
 (10, 'ស្រីពៅ ទៅទិញបន្លែនៅផ្សារ។ Sreypov buys vegetables at the market.', 'buying.jpg', 'ថ្លៃ - price' || char(13) || char(10) || 'រៀល - riel', 'buy4.jpg', 'អ្នកលក់៖ អរគុណ! - Seller: Thank you!', 'buy4');

INSERT INTO tblTest VALUES
 (1, 7, 'ឪពុកខ្ញុំជាអ្វី? - What is my father?', 1),
 (2, 7, 'ម្ដាយខ្ញុំជាអ្វី? - What is my mother?', 2),
 (3, 8, 'ផ្សារនៅឯណា? - Where is the market?', 1),
 (4, 8, 'គេលក់អ្វីនៅផ្សារ? - What do they sell at the market?', 2),
 (5, 9, 'ជំរាបសួរ - Say hello to Dara', 1),
 (6, 9, 'សុខសប្បាយ - Say that you are well', 2),
 (7, 10, 'ថ្លៃ - Ask the price', 1),
 (8, 10, 'ទិញ - Say what you take', 2);

INSERT INTO tblTest_res VALUES
 (1, 1, 'គ្រូ - a teacher', 1),
 (2, 1, 'ពេទ្យ - a doctor', 0),
 (3, 1, 'កសិករ - a farmer', 0),
 (4, 2, 'គ្រូ - a teacher', 0),
 (5, 2, 'ពេទ្យ - a doctor', 1),
 (6, 2, 'អ្នកលក់ - a seller', 0),
 (7, 3, 'នៅសាលា - at school', 0),
 (8, 3, 'នៅជិតផ្ទះខ្ញុំ - near my house', 1),
 (9, 3, 'នៅឆ្ងាយ - far away', 0),
 (10, 4, 'សៀវភៅ - books', 0),
 (11, 4, 'ឡាន - cars', 0),
 (12, 4, 'ត្រី សាច់ និងបន្លែ - fish, meat and vegetables', 1),
 (13, 5, 'ដារ៉ា!', 3),
 (14, 5, 'ជំរាប', 1),
 (15, 5, 'សួរ', 2),
 (16, 6, 'សុខសប្បាយ', 2),
 (17, 6, 'ខ្ញុំ', 1),
 (18, 6, 'អរគុណ', 3),
 (19, 7, 'ថ្លៃ', 2),
 (20, 7, 'ប៉ុន្មាន?', 3),
 (21, 7, 'ត្រកួននេះ', 1),
 (22, 8, 'ខ្ញុំ', 1),
 (23, 8, 'ពីរចង', 3),
 (24, 8, 'យក', 2);

INSERT INTO tblDictionary VALUES
 (1, 'ក្មេង', 'child'),
 (2, 'ខ្មៅដៃ', 'pencil'),
 (3, 'គ្រូ', 'teacher'),
 (4, 'ឆ្កែ', 'dog'),
 (5, 'ញ៉ាំ', 'to eat'),
 (6, 'ទឹក', 'water'),
 (7, 'ផ្ទះ', 'house'),
 (8, 'ផ្សារ', 'market'),
 (9, 'សៀវភៅ', 'book'),
 (10, 'សាលា', 'school');

INSERT INTO tblPhrase VALUES
 ('ជំរាបសួរ'),
 ('អរគុណច្រើន'),
 ('សុខសប្បាយទេ'),
 ('ខ្ញុំទៅសាលា'),
 ('ខ្ញុំញ៉ាំបាយ'),
 ('ថ្លៃប៉ុន្មាន'),
 ('ជួបគ្នាថ្ងៃស្អែក'),
 ('ខ្ញុំស្រលាញ់ភាសាខ្មែរ');

INSERT INTO tblTestLevel VALUES
 ('ka', 1, 1), ('kha', 1, 1), ('ko', 1, 1), ('kho', 1, 1), ('ngo', 1, 1),
 ('ca', 2, 1), ('cha', 2, 1), ('co', 2, 1), ('cho', 2, 1), ('nyo', 2, 1),
 ('da', 3, 1), ('tha', 3, 1), ('do', 3, 1), ('tho', 3, 1), ('na', 3, 1),
 ('ta', 4, 1), ('ttha', 4, 1), ('to', 4, 1), ('ttho', 4, 1), ('no', 4, 1),
 ('ba', 5, 1), ('pha', 5, 1), ('po', 5, 1), ('pho', 5, 1), ('mo', 5, 1),
 ('yo', 6, 1), ('ro', 6, 1), ('lo', 6, 1), ('vo', 6, 1), ('sa', 6, 1),
 ('ha', 7, 1), ('la', 7, 1), ('a', 7, 1);

-- 日志库 log.mdb 的结构：日志 与 内容表；图片日志、图片日志内容、日志内容 是同一日记的别名
CREATE TABLE 日志 (日志id INTEGER PRIMARY KEY AUTOINCREMENT, 提醒说明 TEXT, 标题 TEXT, 分类 TEXT, 分类id TEXT, 保护 INTEGER DEFAULT 0, 提醒 TEXT DEFAULT '0', 日历时间 TEXT, 时间 TEXT DEFAULT (datetime('now','localtime')));
CREATE TABLE 内容表 (日志id INTEGER PRIMARY KEY, 内容 TEXT);
CREATE VIEW 图片日志 AS SELECT * FROM 日志;
CREATE TRIGGER 图片日志插入 INSTEAD OF INSERT ON 图片日志 BEGIN INSERT INTO 日志 (提醒说明,标题,分类,保护,提醒) VALUES (NEW.提醒说明,NEW.标题,NEW.分类,NEW.保护,NEW.提醒); END;
CREATE VIEW 图片日志内容 AS SELECT 日志id AS id, 内容 FROM 内容表;
CREATE TRIGGER 图片日志内容插入 INSTEAD OF INSERT ON 图片日志内容 BEGIN INSERT INTO 内容表 VALUES (NEW.id, NEW.内容); END;
CREATE VIEW 日志内容 AS SELECT 日志id AS id, 内容 FROM 内容表;
CREATE TRIGGER 日志内容插入 INSTEAD OF INSERT ON 日志内容 BEGIN INSERT INTO 内容表 VALUES (NEW.id, NEW.内容); END;
